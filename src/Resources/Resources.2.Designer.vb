Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_pnlLicense_pnlLicense_lblWarn_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_pnlLicense_pnlLicense_lblWarn_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_pnlLicense_pnlLicense_lnkPrint_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_pnlLicense_pnlLicense_lnkPrint_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_pnlLicense_pnlLicense_lnkPrint_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_pnlLicense_pnlLicense_lnkPrint_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_pnlLicense_pnlLicense_lnlAddress_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_pnlLicense_pnlLicense_lnlAddress_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_pnlLicense_pnlLicense_lnlEmail_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_pnlLicense_pnlLicense_lnlEmail_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_pnlRenew_pnlRenew_flpUnlock_lblCode_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_pnlRenew_pnlRenew_flpUnlock_lblCode_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_pnlRenew_pnlRenew_flpUnlock_lblCode_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_pnlRenew_pnlRenew_flpUnlock_lblCode_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_tabCtrl_tabContact_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_tabCtrl_tabContact_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_tabCtrl_tabContact_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_tabCtrl_tabContact_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_tabCtrl_tabCopyright_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_tabCtrl_tabCopyright_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_tabCtrl_tabCopyright_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_tabCtrl_tabCopyright_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_tabCtrl_tabLicense_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_tabCtrl_tabLicense_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_tabCtrl_tabLicense_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_tabCtrl_tabLicense_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_tabCtrl_tabPrivacy_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_tabCtrl_tabPrivacy_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_tabCtrl_tabPrivacy_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_tabCtrl_tabPrivacy_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_tabCtrl_tabReNew_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_tabCtrl_tabReNew_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_tabCtrl_tabReNew_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_tabCtrl_tabReNew_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_tabCtrl_tabSettings_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_tabCtrl_tabSettings_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_tabCtrl_tabSettings_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_tabCtrl_tabSettings_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_tlpContact_tlpContact_lblCntMail_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_tlpContact_tlpContact_lblCntMail_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_tlpContact_tlpContact_lblCntMail_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_tlpContact_tlpContact_lblCntMail_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_tlpContact_tlpContact_lblContacts_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_tlpContact_tlpContact_lblContacts_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_tlpContact_tlpContact_lblContacts_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_tlpContact_tlpContact_lblContacts_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_tlpRenew_tlpRenew_btnReNew_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_tlpRenew_tlpRenew_btnReNew_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_tlpRenew_tlpRenew_btnReNew_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_tlpRenew_tlpRenew_btnReNew_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_tlpRenew_tlpRenew_lblPK0_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_tlpRenew_tlpRenew_lblPK0_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_tlpRenew_tlpRenew_lblPK0_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_tlpRenew_tlpRenew_lblPK0_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_tlpRenew_tlpRenew_pnlAvviso_lblAvviso_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_tlpRenew_tlpRenew_pnlAvviso_lblAvviso_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_tlpRenew_tlpRenew_pnlAvviso_lblAvviso_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_tlpRenew_tlpRenew_pnlAvviso_lblAvviso_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_tlpSettings_tlpSettings_chkTuttiMarchi_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_tlpSettings_tlpSettings_chkTuttiMarchi_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_tlpSettings_tlpSettings_chkTuttiMarchi_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_tlpSettings_tlpSettings_chkTuttiMarchi_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_tlpSettings_tlpSettings_lblFromYear_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_tlpSettings_tlpSettings_lblFromYear_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_tlpSettings_tlpSettings_lblFromYear_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_tlpSettings_tlpSettings_lblFromYear_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_tlpSettings_tlpSettings_lblLanguage_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_tlpSettings_tlpSettings_lblLanguage_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_tlpSettings_tlpSettings_lblLanguage_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_tlpSettings_tlpSettings_lblLanguage_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_tlpSettings_tlpSettings_lblNB_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_tlpSettings_tlpSettings_lblNB_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_tlpSettings_tlpSettings_lblNB_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_tlpSettings_tlpSettings_lblNB_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_tlpSettings_tlpSettings_lblStartPage_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_tlpSettings_tlpSettings_lblStartPage_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_tlpSettings_tlpSettings_lblStartPage_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_tlpSettings_tlpSettings_lblStartPage_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_tplContact_pnlContact_lblCntFax_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_tplContact_pnlContact_lblCntFax_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_tplContact_pnlContact_lblCntFax_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_tplContact_pnlContact_lblCntFax_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_tplContact_pnlContact_lblCntTel_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_tplContact_pnlContact_lblCntTel_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_tplContact_pnlContact_lblCntTel_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_tplContact_pnlContact_lblCntTel_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Browser_tb_btnBack_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Browser_tb_btnBack_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Browser_tb_btnBack_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Browser_tb_btnBack_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Browser_tb_btnChangePage_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Browser_tb_btnChangePage_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Browser_tb_btnChangePage_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Browser_tb_btnChangePage_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Browser_tb_btnGoCarDetail_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Browser_tb_btnGoCarDetail_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Browser_tb_btnGoCarDetail_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Browser_tb_btnGoCarDetail_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Browser_tb_btnHelp_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Browser_tb_btnHelp_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Browser_tb_btnHelp_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Browser_tb_btnHelp_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Browser_tb_btnInfo_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Browser_tb_btnInfo_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Browser_tb_btnInfo_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Browser_tb_btnInfo_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Browser_tb_btnLink_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Browser_tb_btnLink_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Browser_tb_btnLink_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Browser_tb_btnLink_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Browser_tb_btnPrint_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Browser_tb_btnPrint_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Browser_tb_btnPrint_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Browser_tb_btnPrint_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Browser_tb_btnWeb_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Browser_tb_btnWeb_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Browser_tb_btnWeb_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Browser_tb_btnWeb_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_CarDetail_lblDoc_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_CarDetail_lblDoc_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_CarDetail_lblDoc_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_CarDetail_lblDoc_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_CarDetail_lblImp_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_CarDetail_lblImp_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_CarDetail_lblImp_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_CarDetail_lblImp_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_CarDetail_tblData_lblAlimentazione_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_CarDetail_tblData_lblAlimentazione_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_CarDetail_tblData_lblAlimentazione_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_CarDetail_tblData_lblAlimentazione_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_CarDetail_tblData_lblAnno_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_CarDetail_tblData_lblAnno_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_CarDetail_tblData_lblAnno_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_CarDetail_tblData_lblAnno_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_CarDetail_tblData_lblCodInterno_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_CarDetail_tblData_lblCodInterno_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_CarDetail_tblData_lblCodInterno_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_CarDetail_tblData_lblCodInterno_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_CarDetail_tblData_lblCodMotore_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_CarDetail_tblData_lblCodMotore_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_CarDetail_tblData_lblCodMotore_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_CarDetail_tblData_lblCodMotore_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_CarDetail_tblData_lblExtra_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_CarDetail_tblData_lblExtra_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_CarDetail_tblData_lblExtra_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_CarDetail_tblData_lblExtra_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_CarDetail_tblData_lblKwCv_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_CarDetail_tblData_lblKwCv_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_CarDetail_tblData_lblKwCv_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_CarDetail_tblData_lblKwCv_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_CarDetail_tblData_lblLinea_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_CarDetail_tblData_lblLinea_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_CarDetail_tblData_lblLinea_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_CarDetail_tblData_lblLinea_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_CarDetail_tblData_lblSagoma_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_CarDetail_tblData_lblSagoma_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_CarDetail_tblData_lblSagoma_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_CarDetail_tblData_lblSagoma_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_CarDetail_tblData_lblVeicolo_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_CarDetail_tblData_lblVeicolo_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_CarDetail_tblData_lblVeicolo_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_CarDetail_tblData_lblVeicolo_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_CarDetail_tblData_lblWDBNumber_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_CarDetail_tblData_lblWDBNumber_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_CarDetail_tblData_lblWDBNumber_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_CarDetail_tblData_lblWDBNumber_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_CarDetail_tlpMenu_flpLeftMenu_lnkAbsolute_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_CarDetail_tlpMenu_flpLeftMenu_lnkAbsolute_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_CarDetail_tlpMenu_flpLeftMenu_lnkAbsolute_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_CarDetail_tlpMenu_flpLeftMenu_lnkAbsolute_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_CarDetail_tlpMenu_flpLeftMenu_lnkBack_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_CarDetail_tlpMenu_flpLeftMenu_lnkBack_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_CarDetail_tlpMenu_flpLeftMenu_lnkBack_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_CarDetail_tlpMenu_flpLeftMenu_lnkBack_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_CarDetail_tlpMenu_flpLeftMenu_lnkChangePage_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_CarDetail_tlpMenu_flpLeftMenu_lnkChangePage_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_CarDetail_tlpMenu_flpLeftMenu_lnkChangePage_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_CarDetail_tlpMenu_flpLeftMenu_lnkChangePage_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_CarDetail_tlpMenu_flpLeftMenu_lnkCode_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_CarDetail_tlpMenu_flpLeftMenu_lnkCode_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_CarDetail_tlpMenu_flpLeftMenu_lnkCode_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_CarDetail_tlpMenu_flpLeftMenu_lnkCode_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_CarDetail_tlpMenu_flpLeftMenu_lnkDetail_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_CarDetail_tlpMenu_flpLeftMenu_lnkDetail_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_CarDetail_tlpMenu_flpLeftMenu_lnkDetail_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_CarDetail_tlpMenu_flpLeftMenu_lnkDetail_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_CarDetail_tlpMenu_flpLeftMenu_lnkGlossary_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_CarDetail_tlpMenu_flpLeftMenu_lnkGlossary_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_CarDetail_tlpMenu_flpLeftMenu_lnkGlossary_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_CarDetail_tlpMenu_flpLeftMenu_lnkGlossary_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_CarDetail_tlpMenu_flpLeftMenu_lnkInfoGen_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_CarDetail_tlpMenu_flpLeftMenu_lnkInfoGen_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_CarDetail_tlpMenu_flpLeftMenu_lnkInfoGen_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_CarDetail_tlpMenu_flpLeftMenu_lnkInfoGen_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_CarDetail_tlpMenu_flpLeftMenu_lnkMail_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_CarDetail_tlpMenu_flpLeftMenu_lnkMail_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_CarDetail_tlpMenu_flpLeftMenu_lnkMail_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_CarDetail_tlpMenu_flpLeftMenu_lnkMail_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_CarDetail_tlpMenu_flpLeftMenu_lnkMain_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_CarDetail_tlpMenu_flpLeftMenu_lnkMain_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_CarDetail_tlpMenu_flpLeftMenu_lnkMain_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_CarDetail_tlpMenu_flpLeftMenu_lnkMain_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_CarDetail_tlpMenu_flpLeftMenu_lnkModPreAcc_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_CarDetail_tlpMenu_flpLeftMenu_lnkModPreAcc_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_CarDetail_tlpMenu_flpLeftMenu_lnkModPreAcc_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_CarDetail_tlpMenu_flpLeftMenu_lnkModPreAcc_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_CarDetail_tlpMenu_flpLeftMenu_lnkRequest_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_CarDetail_tlpMenu_flpLeftMenu_lnkRequest_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_CarDetail_tlpMenu_flpLeftMenu_lnkRequest_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_CarDetail_tlpMenu_flpLeftMenu_lnkRequest_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_CarDetail_tlpMenu_flpLeftMenu_lnkSearchCod_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_CarDetail_tlpMenu_flpLeftMenu_lnkSearchCod_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_CarDetail_tlpMenu_flpLeftMenu_lnkSearchCod_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_CarDetail_tlpMenu_flpLeftMenu_lnkSearchCod_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_CarDetail_tlpMenu_flpLeftMenu_lnkSecurity_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_CarDetail_tlpMenu_flpLeftMenu_lnkSecurity_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_CarDetail_tlpMenu_flpLeftMenu_lnkSecurity_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_CarDetail_tlpMenu_flpLeftMenu_lnkSecurity_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_CarDetail_tlpMenu_flpLeftMenu_lnkSite_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_CarDetail_tlpMenu_flpLeftMenu_lnkSite_EN", resourceCulture)
            End Get
        End Property

    End Module
End Namespace
