Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizReg_tlpData_grpCredential_tlpCredential_lblConfirm_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizReg_tlpData_grpCredential_tlpCredential_lblConfirm_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizReg_tlpData_grpCredential_tlpCredential_lblConfirm_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizReg_tlpData_grpCredential_tlpCredential_lblConfirm_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizReg_tlpData_grpCredential_tlpCredential_lblPassword_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizReg_tlpData_grpCredential_tlpCredential_lblPassword_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizReg_tlpData_grpCredential_tlpCredential_lblPassword_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizReg_tlpData_grpCredential_tlpCredential_lblPassword_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizReg_tlpData_grpCredential_tlpCredential_lblUserID_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizReg_tlpData_grpCredential_tlpCredential_lblUserID_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizReg_tlpData_grpCredential_tlpCredential_lblUserID_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizReg_tlpData_grpCredential_tlpCredential_lblUserID_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizReg_tlpData_grpPreference_tlpPreference_lblPreference_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizReg_tlpData_grpPreference_tlpPreference_lblPreference_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizReg_tlpData_grpPreference_tlpPreference_lblPreference_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizReg_tlpData_grpPreference_tlpPreference_lblPreference_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizReg_tlpData_grpPreference_tlpPreference_optCell_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizReg_tlpData_grpPreference_tlpPreference_optCell_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizReg_tlpData_grpPreference_tlpPreference_optCell_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizReg_tlpData_grpPreference_tlpPreference_optCell_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizReg_tlpData_grpPreference_tlpPreference_optEmail_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizReg_tlpData_grpPreference_tlpPreference_optEmail_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizReg_tlpData_grpPreference_tlpPreference_optEmail_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizReg_tlpData_grpPreference_tlpPreference_optEmail_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizReg_tlpData_grpPreference_tlpPreference_optFax_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizReg_tlpData_grpPreference_tlpPreference_optFax_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizReg_tlpData_grpPreference_tlpPreference_optFax_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizReg_tlpData_grpPreference_tlpPreference_optFax_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizReg_tlpData_grpPreference_tlpPreference_optTel_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizReg_tlpData_grpPreference_tlpPreference_optTel_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizReg_tlpData_grpPreference_tlpPreference_optTel_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizReg_tlpData_grpPreference_tlpPreference_optTel_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizReg_tlpData_lblAddress_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizReg_tlpData_lblAddress_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizReg_tlpData_lblAddress_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizReg_tlpData_lblAddress_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizReg_tlpData_lblCAP_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizReg_tlpData_lblCAP_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizReg_tlpData_lblCAP_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizReg_tlpData_lblCAP_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizReg_tlpData_lblCF_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizReg_tlpData_lblCF_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizReg_tlpData_lblCF_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizReg_tlpData_lblCF_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizReg_tlpData_lblCity_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizReg_tlpData_lblCity_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizReg_tlpData_lblCity_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizReg_tlpData_lblCity_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizReg_tlpData_lblEmail_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizReg_tlpData_lblEmail_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizReg_tlpData_lblEmail_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizReg_tlpData_lblEmail_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizReg_tlpData_lblFax_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizReg_tlpData_lblFax_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizReg_tlpData_lblFax_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizReg_tlpData_lblFax_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizReg_tlpData_lblName_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizReg_tlpData_lblName_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizReg_tlpData_lblName_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizReg_tlpData_lblName_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizReg_tlpData_lblPIVA_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizReg_tlpData_lblPIVA_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizReg_tlpData_lblPIVA_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizReg_tlpData_lblPIVA_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizReg_tlpData_lblRequired_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizReg_tlpData_lblRequired_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizReg_tlpData_lblRequired_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizReg_tlpData_lblRequired_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizReg_tlpData_lblState_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizReg_tlpData_lblState_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizReg_tlpData_lblState_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizReg_tlpData_lblState_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizReg_tlpData_lblTel_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizReg_tlpData_lblTel_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizReg_tlpData_lblTel_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizReg_tlpData_lblTel_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizReg_tlpData_lblWarn_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizReg_tlpData_lblWarn_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizReg_tlpData_lblWarn_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizReg_tlpData_lblWarn_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizReg_tlpData_lnkHelp_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizReg_tlpData_lnkHelp_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizReg_tlpData_lnkHelp_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizReg_tlpData_lnkHelp_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizReg_tlpData_lnkPrivacy_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizReg_tlpData_lnkPrivacy_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizReg_tlpData_lnkPrivacy_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizReg_tlpData_lnkPrivacy_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizUser_grpRegistered_chkForgot_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizUser_grpRegistered_chkForgot_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizUser_grpRegistered_chkForgot_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizUser_grpRegistered_chkForgot_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizUser_grpRegistered_grpForgot_tlpPICF_lblCF_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizUser_grpRegistered_grpForgot_tlpPICF_lblCF_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizUser_grpRegistered_grpForgot_tlpPICF_lblCF_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizUser_grpRegistered_grpForgot_tlpPICF_lblCF_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizUser_grpRegistered_grpForgot_tlpPICF_lblPIVA_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizUser_grpRegistered_grpForgot_tlpPICF_lblPIVA_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizUser_grpRegistered_grpForgot_tlpPICF_lblPIVA_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizUser_grpRegistered_grpForgot_tlpPICF_lblPIVA_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizUser_grpRegistered_tlpUsrPwd_lblPassword_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizUser_grpRegistered_tlpUsrPwd_lblPassword_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizUser_grpRegistered_tlpUsrPwd_lblPassword_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizUser_grpRegistered_tlpUsrPwd_lblPassword_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizUser_grpRegistered_tlpUsrPwd_lblUserID_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizUser_grpRegistered_tlpUsrPwd_lblUserID_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizUser_grpRegistered_tlpUsrPwd_lblUserID_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizUser_grpRegistered_tlpUsrPwd_lblUserID_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizUser_optNewUser_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizUser_optNewUser_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizUser_optNewUser_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizUser_optNewUser_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizUser_optRegistered_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizUser_optRegistered_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizUser_optRegistered_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizUser_optRegistered_IT", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property WDBLOGO_attivazione() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WDBLOGO_attivazione", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property WDBLOGO_product_parts() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WDBLOGO_product_parts", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property WDBLOGO_productname() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WDBLOGO_productname", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property WDBLOGO_reseller() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WDBLOGO_reseller", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property WDBLOGO_ricambista() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WDBLOGO_ricambista", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property WDBLOGO_spacer() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WDBLOGO_spacer", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property WDBLOGO_splash() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WDBLOGO_splash", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property WDBLOGO_splash_parts() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WDBLOGO_splash_parts", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property WDBLOGO_waiting() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WDBLOGO_waiting", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property WDBLOGO_waiting_parts() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WDBLOGO_waiting_parts", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property WDBLOGO_wdbsrl() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WDBLOGO_wdbsrl", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__102746565_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__102746565_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__102746565_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__102746565_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1029012138_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1029012138_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1029012138_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1029012138_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1068741589_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1068741589_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1068741589_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1068741589_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1079926197_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1079926197_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1079926197_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1079926197_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1120060060_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1120060060_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1120060060_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1120060060_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1156736567_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1156736567_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1156736567_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1156736567_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1193072502_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1193072502_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1193072502_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1193072502_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1208629069_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1208629069_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1208629069_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1208629069_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1223138428_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1223138428_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1223138428_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1223138428_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1229350315_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1229350315_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1229350315_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1229350315_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1251065554_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1251065554_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1251065554_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1251065554_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1256301998_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1256301998_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1256301998_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1256301998_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1261836844_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1261836844_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1261836844_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1261836844_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__136799793_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__136799793_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__136799793_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__136799793_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1411318445_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1411318445_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1411318445_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1411318445_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__14166078_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__14166078_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__14166078_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__14166078_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1436514664_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1436514664_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1436514664_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1436514664_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1473146339_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1473146339_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1473146339_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1473146339_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1493288673_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1493288673_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1493288673_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1493288673_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1502834386_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1502834386_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1502834386_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1502834386_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1519061479_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1519061479_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1519061479_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1519061479_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1528892778_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1528892778_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1528892778_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1528892778_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1539073591_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1539073591_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1539073591_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1539073591_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1592369047_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1592369047_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1592369047_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1592369047_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1593179523_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1593179523_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1593179523_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1593179523_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1599761949_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1599761949_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1599761949_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1599761949_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1631313153_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1631313153_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1631313153_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1631313153_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1668585579_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1668585579_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1668585579_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1668585579_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1676790165_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1676790165_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1676790165_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1676790165_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1710777905_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1710777905_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1710777905_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1710777905_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1755495882_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1755495882_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1755495882_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1755495882_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1773743291_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1773743291_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1773743291_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1773743291_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1785794252_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1785794252_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1785794252_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1785794252_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__178746291_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__178746291_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__178746291_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__178746291_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1921410615_EN() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1921410615_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBSTR__1921410615_IT() As String
            Get
                Return ResourceManager.GetString("WDBSTR__1921410615_IT", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
