Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_tlpMenu_flpLeftMenu_lnkChangePage_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_tlpMenu_flpLeftMenu_lnkChangePage_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_tlpMenu_flpLeftMenu_lnkChangePage_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_tlpMenu_flpLeftMenu_lnkChangePage_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_tlpMenu_flpLeftMenu_lnkClear_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_tlpMenu_flpLeftMenu_lnkClear_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_tlpMenu_flpLeftMenu_lnkClear_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_tlpMenu_flpLeftMenu_lnkClear_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_tlpMenu_flpLeftMenu_lnkCode_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_tlpMenu_flpLeftMenu_lnkCode_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_tlpMenu_flpLeftMenu_lnkCode_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_tlpMenu_flpLeftMenu_lnkCode_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_tlpMenu_flpLeftMenu_lnkDetail_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_tlpMenu_flpLeftMenu_lnkDetail_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_tlpMenu_flpLeftMenu_lnkDetail_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_tlpMenu_flpLeftMenu_lnkDetail_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_tlpMenu_flpLeftMenu_lnkGlossary_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_tlpMenu_flpLeftMenu_lnkGlossary_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_tlpMenu_flpLeftMenu_lnkGlossary_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_tlpMenu_flpLeftMenu_lnkGlossary_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_tlpMenu_flpLeftMenu_lnkHome_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_tlpMenu_flpLeftMenu_lnkHome_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_tlpMenu_flpLeftMenu_lnkHome_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_tlpMenu_flpLeftMenu_lnkHome_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_tlpMenu_flpLeftMenu_lnkInfoGen_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_tlpMenu_flpLeftMenu_lnkInfoGen_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_tlpMenu_flpLeftMenu_lnkInfoGen_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_tlpMenu_flpLeftMenu_lnkInfoGen_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_tlpMenu_flpLeftMenu_lnkMail_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_tlpMenu_flpLeftMenu_lnkMail_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_tlpMenu_flpLeftMenu_lnkMail_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_tlpMenu_flpLeftMenu_lnkMail_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_tlpMenu_flpLeftMenu_lnkModPreAcc_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_tlpMenu_flpLeftMenu_lnkModPreAcc_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_tlpMenu_flpLeftMenu_lnkModPreAcc_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_tlpMenu_flpLeftMenu_lnkModPreAcc_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_tlpMenu_flpLeftMenu_lnkPrint_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_tlpMenu_flpLeftMenu_lnkPrint_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_tlpMenu_flpLeftMenu_lnkPrint_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_tlpMenu_flpLeftMenu_lnkPrint_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_tlpMenu_flpLeftMenu_lnkSecurity_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_tlpMenu_flpLeftMenu_lnkSecurity_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_tlpMenu_flpLeftMenu_lnkSecurity_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_tlpMenu_flpLeftMenu_lnkSecurity_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_tlpMenu_flpLeftMenu_lnkSite_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_tlpMenu_flpLeftMenu_lnkSite_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_tlpMenu_flpLeftMenu_lnkSite_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_tlpMenu_flpLeftMenu_lnkSite_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_tlpMenu_flpRightMenu_lnkHelp_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_tlpMenu_flpRightMenu_lnkHelp_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_tlpMenu_flpRightMenu_lnkHelp_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_tlpMenu_flpRightMenu_lnkHelp_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListMark_tlpMenu_flpLeftMenu_lnkBack_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListMark_tlpMenu_flpLeftMenu_lnkBack_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListMark_tlpMenu_flpLeftMenu_lnkBack_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListMark_tlpMenu_flpLeftMenu_lnkBack_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListMark_tlpMenu_flpLeftMenu_lnkChangePage_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListMark_tlpMenu_flpLeftMenu_lnkChangePage_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListMark_tlpMenu_flpLeftMenu_lnkChangePage_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListMark_tlpMenu_flpLeftMenu_lnkChangePage_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListMark_tlpMenu_flpLeftMenu_lnkCode_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListMark_tlpMenu_flpLeftMenu_lnkCode_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListMark_tlpMenu_flpLeftMenu_lnkCode_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListMark_tlpMenu_flpLeftMenu_lnkCode_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListMark_tlpMenu_flpLeftMenu_lnkDetail_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListMark_tlpMenu_flpLeftMenu_lnkDetail_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListMark_tlpMenu_flpLeftMenu_lnkDetail_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListMark_tlpMenu_flpLeftMenu_lnkDetail_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListMark_tlpMenu_flpLeftMenu_lnkGlossary_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListMark_tlpMenu_flpLeftMenu_lnkGlossary_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListMark_tlpMenu_flpLeftMenu_lnkGlossary_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListMark_tlpMenu_flpLeftMenu_lnkGlossary_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListMark_tlpMenu_flpLeftMenu_lnkInfoGen_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListMark_tlpMenu_flpLeftMenu_lnkInfoGen_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListMark_tlpMenu_flpLeftMenu_lnkInfoGen_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListMark_tlpMenu_flpLeftMenu_lnkInfoGen_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListMark_tlpMenu_flpLeftMenu_lnkMail_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListMark_tlpMenu_flpLeftMenu_lnkMail_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListMark_tlpMenu_flpLeftMenu_lnkMail_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListMark_tlpMenu_flpLeftMenu_lnkMail_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListMark_tlpMenu_flpLeftMenu_lnkMain_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListMark_tlpMenu_flpLeftMenu_lnkMain_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListMark_tlpMenu_flpLeftMenu_lnkModPreAcc_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListMark_tlpMenu_flpLeftMenu_lnkModPreAcc_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListMark_tlpMenu_flpLeftMenu_lnkModPreAcc_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListMark_tlpMenu_flpLeftMenu_lnkModPreAcc_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListMark_tlpMenu_flpLeftMenu_lnkRequest_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListMark_tlpMenu_flpLeftMenu_lnkRequest_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListMark_tlpMenu_flpLeftMenu_lnkRequest_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListMark_tlpMenu_flpLeftMenu_lnkRequest_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListMark_tlpMenu_flpLeftMenu_lnkSearchCod_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListMark_tlpMenu_flpLeftMenu_lnkSearchCod_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListMark_tlpMenu_flpLeftMenu_lnkSearchCod_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListMark_tlpMenu_flpLeftMenu_lnkSearchCod_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListMark_tlpMenu_flpLeftMenu_lnkSecurity_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListMark_tlpMenu_flpLeftMenu_lnkSecurity_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListMark_tlpMenu_flpLeftMenu_lnkSecurity_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListMark_tlpMenu_flpLeftMenu_lnkSecurity_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListMark_tlpMenu_flpLeftMenu_lnkSite_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListMark_tlpMenu_flpLeftMenu_lnkSite_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListMark_tlpMenu_flpLeftMenu_lnkSite_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListMark_tlpMenu_flpLeftMenu_lnkSite_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListMarkl_tlpMenu_flpLeftMenu_lnkMain_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListMarkl_tlpMenu_flpLeftMenu_lnkMain_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_lblDoc_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_lblDoc_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_lblDoc_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_lblDoc_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_lblImp_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_lblImp_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_lblImp_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_lblImp_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_splitter__dgvFilter_fltCodMotore_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_splitter__dgvFilter_fltCodMotore_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_splitter__dgvFilter_fltCodMotore_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_splitter__dgvFilter_fltCodMotore_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_splitter__dgvFilter_fltCv_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_splitter__dgvFilter_fltCv_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_splitter__dgvFilter_fltCv_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_splitter__dgvFilter_fltCv_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_splitter__dgvFilter_fltDataIn_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_splitter__dgvFilter_fltDataIn_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_splitter__dgvFilter_fltDataIn_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_splitter__dgvFilter_fltDataIn_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_splitter__dgvFilter_fltDataOut_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_splitter__dgvFilter_fltDataOut_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_splitter__dgvFilter_fltDataOut_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_splitter__dgvFilter_fltDataOut_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_splitter__dgvFilter_fltKw_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_splitter__dgvFilter_fltKw_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_splitter__dgvFilter_fltKw_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_splitter__dgvFilter_fltKw_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_splitter__dgvFilter_fltLinea_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_splitter__dgvFilter_fltLinea_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_splitter__dgvFilter_fltLinea_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_splitter__dgvFilter_fltLinea_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_splitter__dgvFilter_fltMarca_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_splitter__dgvFilter_fltMarca_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_splitter__dgvFilter_fltMarca_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_splitter__dgvFilter_fltMarca_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_splitter__dgvFilter_fltModello_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_splitter__dgvFilter_fltModello_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_splitter__dgvFilter_fltModello_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_splitter__dgvFilter_fltModello_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_splitter__dgvFilter_fltMotorizzazione_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_splitter__dgvFilter_fltMotorizzazione_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_splitter__dgvFilter_fltMotorizzazione_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_splitter__dgvFilter_fltMotorizzazione_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_splitter__dgvFilter_fltPeriodo_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_splitter__dgvFilter_fltPeriodo_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_splitter__dgvFilter_fltPeriodo_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_splitter__dgvFilter_fltPeriodo_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_splitter__dgvResult_colCodMotore_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_splitter__dgvResult_colCodMotore_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_splitter__dgvResult_colCodMotore_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_splitter__dgvResult_colCodMotore_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_splitter__dgvResult_colCv_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_splitter__dgvResult_colCv_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_splitter__dgvResult_colCv_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_splitter__dgvResult_colCv_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_splitter__dgvResult_colDataIn_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_splitter__dgvResult_colDataIn_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_splitter__dgvResult_colDataIn_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_splitter__dgvResult_colDataIn_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_splitter__dgvResult_colDataOut_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_splitter__dgvResult_colDataOut_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_splitter__dgvResult_colDataOut_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_splitter__dgvResult_colDataOut_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_splitter__dgvResult_colKw_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_splitter__dgvResult_colKw_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_splitter__dgvResult_colKw_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_splitter__dgvResult_colKw_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_splitter__dgvResult_colLinea_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_splitter__dgvResult_colLinea_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_splitter__dgvResult_colLinea_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_splitter__dgvResult_colLinea_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_splitter__dgvResult_colMarca_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_splitter__dgvResult_colMarca_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_splitter__dgvResult_colMarca_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_splitter__dgvResult_colMarca_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_splitter__dgvResult_colModello_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_splitter__dgvResult_colModello_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_splitter__dgvResult_colModello_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_splitter__dgvResult_colModello_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_splitter__dgvResult_colMotorizzazione_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_splitter__dgvResult_colMotorizzazione_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_splitter__dgvResult_colMotorizzazione_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_splitter__dgvResult_colMotorizzazione_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_splitter__pnlBorder_pnlInfo_lblNomeCasa_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_splitter__pnlBorder_pnlInfo_lblNomeCasa_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_splitter__pnlBorder_pnlInfo_lblNomeCasa_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_splitter__pnlBorder_pnlInfo_lblNomeCasa_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_splitter__pnlBorder_pnlInfo_lblNumVerde_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_splitter__pnlBorder_pnlInfo_lblNumVerde_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_splitter__pnlBorder_pnlInfo_lblNumVerde_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_splitter__pnlBorder_pnlInfo_lblNumVerde_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_splitter__pnlBorder_pnlInfo_lblSitoUff_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_splitter__pnlBorder_pnlInfo_lblSitoUff_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_splitter__pnlBorder_pnlInfo_lblSitoUff_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_splitter__pnlBorder_pnlInfo_lblSitoUff_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_splitter__pnlBorder_pnlInfo_lblVeicoli_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_splitter__pnlBorder_pnlInfo_lblVeicoli_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_splitter__pnlBorder_pnlInfo_lblVeicoli_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_splitter__pnlBorder_pnlInfo_lblVeicoli_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_splitter__pnlInfo_lblVeicoli_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_splitter__pnlInfo_lblVeicoli_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_tlpMenu_flpLeftMenu_lnkBack_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_tlpMenu_flpLeftMenu_lnkBack_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_ListModel_tlpMenu_flpLeftMenu_lnkBack_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_ListModel_tlpMenu_flpLeftMenu_lnkBack_IT", resourceCulture)
            End Get
        End Property

    End Module
End Namespace
