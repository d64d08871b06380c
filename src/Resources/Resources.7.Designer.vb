Option Strict On
Option Explicit On


Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_dgvResult_colWDBNumber_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_dgvResult_colWDBNumber_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_dgvResult_colWDBNumber_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_dgvResult_colWDBNumber_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_dgvResult_ID_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_dgvResult_ID_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_dgvResult_ID_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_dgvResult_ID_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_lblVeicoli_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_lblVeicoli_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_lblVeicoli_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_lblVeicoli_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_pnlWizard_stepDati_tblStep_selCodMotore_tbl_chkSelection_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_pnlWizard_stepDati_tblStep_selCodMotore_tbl_chkSelection_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_pnlWizard_stepDati_tblStep_selCodMotore_tbl_chkSelection_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_pnlWizard_stepDati_tblStep_selCodMotore_tbl_chkSelection_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_pnlWizard_stepDati_tblStep_selExtra_tbl_chkSelection_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_pnlWizard_stepDati_tblStep_selExtra_tbl_chkSelection_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_pnlWizard_stepDati_tblStep_selExtra_tbl_chkSelection_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_pnlWizard_stepDati_tblStep_selExtra_tbl_chkSelection_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_pnlWizard_stepDati_tblStep_selKwCv_tbl_chkSelection_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_pnlWizard_stepDati_tblStep_selKwCv_tbl_chkSelection_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_pnlWizard_stepDati_tblStep_selKwCv_tbl_chkSelection_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_pnlWizard_stepDati_tblStep_selKwCv_tbl_chkSelection_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_pnlWizard_stepMarcaAlimentazione_tlpLayout_lblAlim_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_pnlWizard_stepMarcaAlimentazione_tlpLayout_lblAlim_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_pnlWizard_stepMarcaAlimentazione_tlpLayout_lblAlim_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_pnlWizard_stepMarcaAlimentazione_tlpLayout_lblAlim_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_pnlWizard_stepMarcaAlimentazione_tlpLayout_lblStep_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_pnlWizard_stepMarcaAlimentazione_tlpLayout_lblStep_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_pnlWizard_stepMarcaAlimentazione_tlpLayout_lblStep_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_pnlWizard_stepMarcaAlimentazione_tlpLayout_lblStep_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_pnlWizard_stepMarcaAlimentazione_tlpLayout_optAllAlim_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_pnlWizard_stepMarcaAlimentazione_tlpLayout_optAllAlim_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_pnlWizard_stepMarcaAlimentazione_tlpLayout_optAllAlim_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_pnlWizard_stepMarcaAlimentazione_tlpLayout_optAllAlim_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_pnlWizard_stepMarcaAlimentazione_tlpLayout_optAllMarche_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_pnlWizard_stepMarcaAlimentazione_tlpLayout_optAllMarche_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_pnlWizard_stepMarcaAlimentazione_tlpLayout_optAllMarche_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_pnlWizard_stepMarcaAlimentazione_tlpLayout_optAllMarche_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_pnlWizard_stepModello_tblStep_selAnno_tbl_chkSelection_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_pnlWizard_stepModello_tblStep_selAnno_tbl_chkSelection_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_pnlWizard_stepModello_tblStep_selAnno_tbl_chkSelection_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_pnlWizard_stepModello_tblStep_selAnno_tbl_chkSelection_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_pnlWizard_stepModello_tblStep_selLinea_tbl_chkSelection_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_pnlWizard_stepModello_tblStep_selLinea_tbl_chkSelection_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_pnlWizard_stepModello_tblStep_selLinea_tbl_chkSelection_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_pnlWizard_stepModello_tblStep_selLinea_tbl_chkSelection_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_pnlWizard_stepModello_tblStep_selModello_tbl_chkSelection_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_pnlWizard_stepModello_tblStep_selModello_tbl_chkSelection_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_pnlWizard_stepModello_tblStep_selModello_tbl_chkSelection_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_pnlWizard_stepModello_tblStep_selModello_tbl_chkSelection_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_pnlWizard_stepModello_tblStep_selMotorizzazione_tbl_chkSelection_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_pnlWizard_stepModello_tblStep_selMotorizzazione_tbl_chkSelecti" & _
                        "on_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_pnlWizard_stepModello_tblStep_selMotorizzazione_tbl_chkSelection_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_pnlWizard_stepModello_tblStep_selMotorizzazione_tbl_chkSelecti" & _
                        "on_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_pnlWizard_stepSagoma_flwVers_optAll_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_pnlWizard_stepSagoma_flwVers_optAll_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_pnlWizard_stepSagoma_flwVers_optAll_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_pnlWizard_stepSagoma_flwVers_optAll_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_pnlWizard_stepSagoma_lblVers_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_pnlWizard_stepSagoma_lblVers_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_pnlWizard_stepSagoma_lblVers_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_pnlWizard_stepSagoma_lblVers_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_tlpMenu_flpLeftMenu_lnkClear_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_tlpMenu_flpLeftMenu_lnkClear_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_tlpMenu_flpLeftMenu_lnkClear_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_tlpMenu_flpLeftMenu_lnkClear_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_tlpMenu_flpLeftMenu_lnkCode_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_tlpMenu_flpLeftMenu_lnkCode_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_tlpMenu_flpLeftMenu_lnkCode_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_tlpMenu_flpLeftMenu_lnkCode_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_tlpMenu_flpLeftMenu_lnkDetail_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_tlpMenu_flpLeftMenu_lnkDetail_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_tlpMenu_flpLeftMenu_lnkDetail_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_tlpMenu_flpLeftMenu_lnkDetail_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_tlpMenu_flpLeftMenu_lnkGlossary_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_tlpMenu_flpLeftMenu_lnkGlossary_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_tlpMenu_flpLeftMenu_lnkGlossary_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_tlpMenu_flpLeftMenu_lnkGlossary_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_tlpMenu_flpLeftMenu_lnkHome_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_tlpMenu_flpLeftMenu_lnkHome_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_tlpMenu_flpLeftMenu_lnkHome_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_tlpMenu_flpLeftMenu_lnkHome_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_tlpMenu_flpLeftMenu_lnkInfoGen_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_tlpMenu_flpLeftMenu_lnkInfoGen_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_tlpMenu_flpLeftMenu_lnkInfoGen_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_tlpMenu_flpLeftMenu_lnkInfoGen_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_tlpMenu_flpLeftMenu_lnkMail_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_tlpMenu_flpLeftMenu_lnkMail_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_tlpMenu_flpLeftMenu_lnkMail_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_tlpMenu_flpLeftMenu_lnkMail_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_tlpMenu_flpLeftMenu_lnkPrint_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_tlpMenu_flpLeftMenu_lnkPrint_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_tlpMenu_flpLeftMenu_lnkPrint_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_tlpMenu_flpLeftMenu_lnkPrint_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_tlpMenu_flpLeftMenu_lnkSecurity_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_tlpMenu_flpLeftMenu_lnkSecurity_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_tlpMenu_flpLeftMenu_lnkSecurity_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_tlpMenu_flpLeftMenu_lnkSecurity_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_tlpMenu_flpLeftMenu_lnkSite_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_tlpMenu_flpLeftMenu_lnkSite_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_tlpMenu_flpLeftMenu_lnkSite_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_tlpMenu_flpLeftMenu_lnkSite_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_tlpMenu_flpRightMenu_lnkHelp_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_tlpMenu_flpRightMenu_lnkHelp_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_tlpMenu_flpRightMenu_lnkHelp_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_tlpMenu_flpRightMenu_lnkHelp_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlStatus_Status_lblImpostazioni_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlStatus_Status_lblImpostazioni_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlStatus_Status_lblImpostazioni_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlStatus_Status_lblImpostazioni_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlStatus_status_lnkImpostazioni_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlStatus_status_lnkImpostazioni_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlStatus_status_lnkImpostazioni_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlStatus_status_lnkImpostazioni_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Request_btnAnnulla_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Request_btnAnnulla_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Request_btnAnnulla_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Request_btnAnnulla_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Request_btnOK_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Request_btnOK_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Request_btnOK_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Request_btnOK_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Request_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Request_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Request_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Request_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Request_pnlHeader_lblTitle_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Request_pnlHeader_lblTitle_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Request_pnlHeader_lblTitle_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Request_pnlHeader_lblTitle_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Request_tabCtrl_pagCCenter_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Request_tabCtrl_pagCCenter_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Request_tabCtrl_pagCCenter_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Request_tabCtrl_pagCCenter_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Request_tabCtrl_pagCCenter_tplCCenter_lblAnno_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Request_tabCtrl_pagCCenter_tplCCenter_lblAnno_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Request_tabCtrl_pagCCenter_tplCCenter_lblAnno_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Request_tabCtrl_pagCCenter_tplCCenter_lblAnno_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Request_tabCtrl_pagCCenter_tplCCenter_lblKM_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Request_tabCtrl_pagCCenter_tplCCenter_lblKM_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Request_tabCtrl_pagCCenter_tplCCenter_lblKM_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Request_tabCtrl_pagCCenter_tplCCenter_lblKM_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Request_tabCtrl_pagCCenter_tplCCenter_lblNote_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Request_tabCtrl_pagCCenter_tplCCenter_lblNote_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Request_tabCtrl_pagCCenter_tplCCenter_lblNote_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Request_tabCtrl_pagCCenter_tplCCenter_lblNote_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Request_tabCtrl_pagSupport_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Request_tabCtrl_pagSupport_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Request_tabCtrl_pagSupport_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Request_tabCtrl_pagSupport_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Request_tabCtrl_pagSupport_lblSupport_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Request_tabCtrl_pagSupport_lblSupport_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Request_tabCtrl_pagSupport_lblSupport_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Request_tabCtrl_pagSupport_lblSupport_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Request_tlpRequest_flpResponse_opt24_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Request_tlpRequest_flpResponse_opt24_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Request_tlpRequest_flpResponse_opt24_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Request_tlpRequest_flpResponse_opt24_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Request_tlpRequest_flpResponse_opt3_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Request_tlpRequest_flpResponse_opt3_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Request_tlpRequest_flpResponse_opt3_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Request_tlpRequest_flpResponse_opt3_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Request_tlpRequest_flpResponse_opt6_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Request_tlpRequest_flpResponse_opt6_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Request_tlpRequest_flpResponse_opt6_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Request_tlpRequest_flpResponse_opt6_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Request_tlpRequest_lblResponse_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Request_tlpRequest_lblResponse_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Request_tlpRequest_lblResponse_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Request_tlpRequest_lblResponse_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizEnd_flpBottom_lblRemember_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizEnd_flpBottom_lblRemember_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizEnd_flpBottom_lblRemember_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizEnd_flpBottom_lblRemember_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizEnd_flpBottom_lnkHelp_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizEnd_flpBottom_lnkHelp_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizEnd_flpBottom_lnkHelp_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizEnd_flpBottom_lnkHelp_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizEnd_flpBottom_lnkPrint_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizEnd_flpBottom_lnkPrint_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizEnd_flpBottom_lnkPrint_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizEnd_flpBottom_lnkPrint_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizEnd_lblInfo_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizEnd_lblInfo_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizEnd_lblInfo_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizEnd_lblInfo_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizEnd_tlpData_flpUnlock_lblUnlock_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizEnd_tlpData_flpUnlock_lblUnlock_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizEnd_tlpData_flpUnlock_lblUnlock_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizEnd_tlpData_flpUnlock_lblUnlock_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizLang_tlpData_flwLanguage_lblLanguage_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizLang_tlpData_flwLanguage_lblLanguage_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizLang_tlpData_flwLanguage_lblLanguage_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizLang_tlpData_flwLanguage_lblLanguage_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizLang_tlpData_lnkHelp_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizLang_tlpData_lnkHelp_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizLang_tlpData_lnkHelp_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizLang_tlpData_lnkHelp_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizPK_lnkHelp_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizPK_lnkHelp_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizPK_lnkHelp_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizPK_lnkHelp_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizPK_tlpData_btnDemo_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizPK_tlpData_btnDemo_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizPK_tlpData_btnDemo_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizPK_tlpData_btnDemo_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizPK_tlpData_lblAutoDemo_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizPK_tlpData_lblAutoDemo_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizPK_tlpData_lblAutoDemo_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizPK_tlpData_lblAutoDemo_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizPK_tlpData_lblPK0_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizPK_tlpData_lblPK0_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizPK_tlpData_lblReseller_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizPK_tlpData_lblReseller_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Wizard_pnlStep_wizPK_tlpData_lblReseller_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Wizard_pnlStep_wizPK_tlpData_lblReseller_IT", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
