Option Strict On
Option Explicit On

Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_tlpMenu_flpLeftMenu_lnkChangePage_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_tlpMenu_flpLeftMenu_lnkChangePage_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_tlpMenu_flpLeftMenu_lnkChangePage_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_tlpMenu_flpLeftMenu_lnkChangePage_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_tlpMenu_flpLeftMenu_lnkCode_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_tlpMenu_flpLeftMenu_lnkCode_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_tlpMenu_flpLeftMenu_lnkCode_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_tlpMenu_flpLeftMenu_lnkCode_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_tlpMenu_flpLeftMenu_lnkDetail_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_tlpMenu_flpLeftMenu_lnkDetail_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_tlpMenu_flpLeftMenu_lnkDetail_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_tlpMenu_flpLeftMenu_lnkDetail_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_tlpMenu_flpLeftMenu_lnkGlossary_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_tlpMenu_flpLeftMenu_lnkGlossary_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_tlpMenu_flpLeftMenu_lnkGlossary_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_tlpMenu_flpLeftMenu_lnkGlossary_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_tlpMenu_flpLeftMenu_lnkInfoGen_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_tlpMenu_flpLeftMenu_lnkInfoGen_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_tlpMenu_flpLeftMenu_lnkInfoGen_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_tlpMenu_flpLeftMenu_lnkInfoGen_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_tlpMenu_flpLeftMenu_lnkMail_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_tlpMenu_flpLeftMenu_lnkMail_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_tlpMenu_flpLeftMenu_lnkMail_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_tlpMenu_flpLeftMenu_lnkMail_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_tlpMenu_flpLeftMenu_lnkMain_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_tlpMenu_flpLeftMenu_lnkMain_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_tlpMenu_flpLeftMenu_lnkMain_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_tlpMenu_flpLeftMenu_lnkMain_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_tlpMenu_flpLeftMenu_lnkModPreAcc_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_tlpMenu_flpLeftMenu_lnkModPreAcc_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_tlpMenu_flpLeftMenu_lnkModPreAcc_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_tlpMenu_flpLeftMenu_lnkModPreAcc_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_tlpMenu_flpLeftMenu_lnkPrint_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_tlpMenu_flpLeftMenu_lnkPrint_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_tlpMenu_flpLeftMenu_lnkPrint_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_tlpMenu_flpLeftMenu_lnkPrint_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_tlpMenu_flpLeftMenu_lnkRequest_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_tlpMenu_flpLeftMenu_lnkRequest_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_tlpMenu_flpLeftMenu_lnkRequest_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_tlpMenu_flpLeftMenu_lnkRequest_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_tlpMenu_flpLeftMenu_lnkSearchCod_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_tlpMenu_flpLeftMenu_lnkSearchCod_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_tlpMenu_flpLeftMenu_lnkSearchCod_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_tlpMenu_flpLeftMenu_lnkSearchCod_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_tlpMenu_flpLeftMenu_lnkSecurity_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_tlpMenu_flpLeftMenu_lnkSecurity_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_tlpMenu_flpLeftMenu_lnkSecurity_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_tlpMenu_flpLeftMenu_lnkSecurity_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_tlpMenu_flpLeftMenu_lnkSite_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_tlpMenu_flpLeftMenu_lnkSite_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_tlpMenu_flpLeftMenu_lnkSite_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_tlpMenu_flpLeftMenu_lnkSite_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ResListDetail_lblDoc_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ResListDetail_lblDoc_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ResListDetail_lblDoc_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ResListDetail_lblDoc_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ResListDetail_tblData_lblAlimentazione_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ResListDetail_tblData_lblAlimentazione_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ResListDetail_tblData_lblAlimentazione_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ResListDetail_tblData_lblAlimentazione_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ResListDetail_tblData_lblAnno_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ResListDetail_tblData_lblAnno_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ResListDetail_tblData_lblAnno_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ResListDetail_tblData_lblAnno_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ResListDetail_tblData_lblCodMotore_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ResListDetail_tblData_lblCodMotore_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ResListDetail_tblData_lblCodMotore_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ResListDetail_tblData_lblCodMotore_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ResListDetail_tblData_lblExtra_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ResListDetail_tblData_lblExtra_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ResListDetail_tblData_lblExtra_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ResListDetail_tblData_lblExtra_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ResListDetail_tblData_lblKwCv_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ResListDetail_tblData_lblKwCv_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ResListDetail_tblData_lblKwCv_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ResListDetail_tblData_lblKwCv_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ResListDetail_tblData_lblLinea_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ResListDetail_tblData_lblLinea_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ResListDetail_tblData_lblLinea_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ResListDetail_tblData_lblLinea_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ResListDetail_tblData_lblSagoma_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ResListDetail_tblData_lblSagoma_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ResListDetail_tblData_lblSagoma_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ResListDetail_tblData_lblSagoma_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ResListDetail_tblData_lblVeicolo_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ResListDetail_tblData_lblVeicolo_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ResListDetail_tblData_lblVeicolo_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ResListDetail_tblData_lblVeicolo_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Search_dgvResult_colCodMotore_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Search_dgvResult_colCodMotore_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Search_dgvResult_colCodMotore_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Search_dgvResult_colCodMotore_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Search_dgvResult_colCv_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Search_dgvResult_colCv_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Search_dgvResult_colCv_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Search_dgvResult_colCv_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Search_dgvResult_colDataIn_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Search_dgvResult_colDataIn_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Search_dgvResult_colDataIn_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Search_dgvResult_colDataIn_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Search_dgvResult_colDataOut_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Search_dgvResult_colDataOut_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Search_dgvResult_colDataOut_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Search_dgvResult_colDataOut_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Search_dgvResult_colKw_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Search_dgvResult_colKw_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Search_dgvResult_colKw_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Search_dgvResult_colKw_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Search_dgvResult_colLinea_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Search_dgvResult_colLinea_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Search_dgvResult_colLinea_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Search_dgvResult_colLinea_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Search_dgvResult_colVeicolo_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Search_dgvResult_colVeicolo_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Search_dgvResult_colVeicolo_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Search_dgvResult_colVeicolo_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Search_dgvResult_colWDBNumber_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Search_dgvResult_colWDBNumber_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Search_dgvResult_colWDBNumber_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Search_dgvResult_colWDBNumber_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Search_dgvResult_ID_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Search_dgvResult_ID_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Search_dgvResult_ID_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Search_dgvResult_ID_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Search_gbxSearch_tblSearch_lblAlimentazione_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Search_gbxSearch_tblSearch_lblAlimentazione_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Search_gbxSearch_tblSearch_lblAlimentazione_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Search_gbxSearch_tblSearch_lblAlimentazione_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Search_gbxSearch_tblSearch_lblCodMotore_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Search_gbxSearch_tblSearch_lblCodMotore_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Search_gbxSearch_tblSearch_lblCodMotore_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Search_gbxSearch_tblSearch_lblCodMotore_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Search_gbxSearch_tblSearch_lblSuggest_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Search_gbxSearch_tblSearch_lblSuggest_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Search_gbxSearch_tblSearch_lblSuggest_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Search_gbxSearch_tblSearch_lblSuggest_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Search_gbxSearch_tblSearch_lblVeicolo_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Search_gbxSearch_tblSearch_lblVeicolo_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Search_gbxSearch_tblSearch_lblVeicolo_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Search_gbxSearch_tblSearch_lblVeicolo_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Search_lblVeicoli_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Search_lblVeicoli_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Search_lblVeicoli_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Search_lblVeicoli_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Search_tlpMenu_flpLeftMenu_lnkChangePage_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Search_tlpMenu_flpLeftMenu_lnkChangePage_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Search_tlpMenu_flpLeftMenu_lnkChangePage_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Search_tlpMenu_flpLeftMenu_lnkChangePage_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Search_tlpMenu_flpLeftMenu_lnkClear_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Search_tlpMenu_flpLeftMenu_lnkClear_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Search_tlpMenu_flpLeftMenu_lnkClear_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Search_tlpMenu_flpLeftMenu_lnkClear_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Search_tlpMenu_flpLeftMenu_lnkDetail_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Search_tlpMenu_flpLeftMenu_lnkDetail_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Search_tlpMenu_flpLeftMenu_lnkDetail_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Search_tlpMenu_flpLeftMenu_lnkDetail_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Search_tlpMenu_flpLeftMenu_lnkGlossary_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Search_tlpMenu_flpLeftMenu_lnkGlossary_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Search_tlpMenu_flpLeftMenu_lnkGlossary_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Search_tlpMenu_flpLeftMenu_lnkGlossary_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Search_tlpMenu_flpLeftMenu_lnkHome_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Search_tlpMenu_flpLeftMenu_lnkHome_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Search_tlpMenu_flpLeftMenu_lnkHome_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Search_tlpMenu_flpLeftMenu_lnkHome_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Search_tlpMenu_flpLeftMenu_lnkInfoGen_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Search_tlpMenu_flpLeftMenu_lnkInfoGen_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Search_tlpMenu_flpLeftMenu_lnkInfoGen_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Search_tlpMenu_flpLeftMenu_lnkInfoGen_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Search_tlpMenu_flpLeftMenu_lnkMail_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Search_tlpMenu_flpLeftMenu_lnkMail_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Search_tlpMenu_flpLeftMenu_lnkMail_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Search_tlpMenu_flpLeftMenu_lnkMail_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Search_tlpMenu_flpLeftMenu_lnkModPreAcc_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Search_tlpMenu_flpLeftMenu_lnkModPreAcc_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Search_tlpMenu_flpLeftMenu_lnkModPreAcc_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Search_tlpMenu_flpLeftMenu_lnkModPreAcc_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Search_tlpMenu_flpLeftMenu_lnkPrint_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Search_tlpMenu_flpLeftMenu_lnkPrint_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Search_tlpMenu_flpLeftMenu_lnkPrint_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Search_tlpMenu_flpLeftMenu_lnkPrint_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Search_tlpMenu_flpLeftMenu_lnkSecurity_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Search_tlpMenu_flpLeftMenu_lnkSecurity_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Search_tlpMenu_flpLeftMenu_lnkSecurity_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Search_tlpMenu_flpLeftMenu_lnkSecurity_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Search_tlpMenu_flpLeftMenu_lnkSite_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Search_tlpMenu_flpLeftMenu_lnkSite_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Search_tlpMenu_flpLeftMenu_lnkSite_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Search_tlpMenu_flpLeftMenu_lnkSite_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Search_tlpMenu_flpRightMenu_lnkHelp_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Search_tlpMenu_flpRightMenu_lnkHelp_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Search_tlpMenu_flpRightMenu_lnkHelp_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Search_tlpMenu_flpRightMenu_lnkHelp_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_dgvResult_colCodMotore_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_dgvResult_colCodMotore_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_dgvResult_colCodMotore_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_dgvResult_colCodMotore_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_dgvResult_colCv_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_dgvResult_colCv_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_dgvResult_colCv_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_dgvResult_colCv_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_dgvResult_colDataIn_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_dgvResult_colDataIn_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_dgvResult_colDataIn_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_dgvResult_colDataIn_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_dgvResult_colDataOut_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_dgvResult_colDataOut_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_dgvResult_colDataOut_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_dgvResult_colDataOut_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_dgvResult_colKw_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_dgvResult_colKw_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_dgvResult_colKw_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_dgvResult_colKw_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_dgvResult_colLinea_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_dgvResult_colLinea_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_dgvResult_colLinea_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_dgvResult_colLinea_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_dgvResult_colVeicolo_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_dgvResult_colVeicolo_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Simple_dgvResult_colVeicolo_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Simple_dgvResult_colVeicolo_IT", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
