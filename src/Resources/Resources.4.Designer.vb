Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Direct_tlpMenu_flpLeftMenu_lnkModPreAcc_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Direct_tlpMenu_flpLeftMenu_lnkModPreAcc_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Direct_tlpMenu_flpLeftMenu_lnkModPreAcc_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Direct_tlpMenu_flpLeftMenu_lnkModPreAcc_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Direct_tlpMenu_flpLeftMenu_lnkRequest_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Direct_tlpMenu_flpLeftMenu_lnkRequest_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Direct_tlpMenu_flpLeftMenu_lnkRequest_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Direct_tlpMenu_flpLeftMenu_lnkRequest_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Direct_tlpMenu_flpLeftMenu_lnkSearchCod_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Direct_tlpMenu_flpLeftMenu_lnkSearchCod_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Direct_tlpMenu_flpLeftMenu_lnkSearchCod_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Direct_tlpMenu_flpLeftMenu_lnkSearchCod_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Direct_tlpMenu_flpLeftMenu_lnkSecurity_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Direct_tlpMenu_flpLeftMenu_lnkSecurity_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Direct_tlpMenu_flpLeftMenu_lnkSecurity_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Direct_tlpMenu_flpLeftMenu_lnkSecurity_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Direct_tlpMenu_flpLeftMenu_lnkSite_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Direct_tlpMenu_flpLeftMenu_lnkSite_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Direct_tlpMenu_flpLeftMenu_lnkSite_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Direct_tlpMenu_flpLeftMenu_lnkSite_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Guasto_dgvResult_colCodMotore_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Guasto_dgvResult_colCodMotore_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Guasto_dgvResult_colCodMotore_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Guasto_dgvResult_colCodMotore_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Guasto_dgvResult_colLinea_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Guasto_dgvResult_colLinea_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Guasto_dgvResult_colLinea_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Guasto_dgvResult_colLinea_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Guasto_dgvResult_colTitolo_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Guasto_dgvResult_colTitolo_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Guasto_dgvResult_colTitolo_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Guasto_dgvResult_colTitolo_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Guasto_dgvResult_colVeicolo_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Guasto_dgvResult_colVeicolo_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Guasto_dgvResult_colVeicolo_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Guasto_dgvResult_colVeicolo_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_btnSend_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_btnSend_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_btnSend_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_btnSend_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_lblAnomalia_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_lblAnomalia_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_lblAnomalia_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_lblAnomalia_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_lblCodice_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_lblCodice_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_lblCodice_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_lblCodice_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_lblImpianto_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_lblImpianto_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_lblImpianto_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_lblImpianto_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_lblOr1_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_lblOr1_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_lblOr1_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_lblOr1_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_lblOr2_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_lblOr2_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_lblOr2_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_lblOr2_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_lblSend_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_lblSend_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_lblSend_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_lblSend_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_lblSuggest1_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_lblSuggest1_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_lblSuggest1_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_lblSuggest1_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_lblSuggest2_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_lblSuggest2_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_lblSuggest2_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_lblSuggest2_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_lblSuggest3_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_lblSuggest3_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_lblSuggest3_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_lblSuggest3_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_selLinea_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_selLinea_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_selLinea_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_selLinea_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_selMarca_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_selMarca_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_selMarca_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_selMarca_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_selModello_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_selModello_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_selModello_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_selModello_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_selMotorizzazione_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_selMotorizzazione_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_selMotorizzazione_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_selMotorizzazione_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_tblSuggest_lblFreccia1_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_tblSuggest_lblFreccia1_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_tblSuggest_lblFreccia1_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_tblSuggest_lblFreccia1_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_tblSuggest_lblFreccia2_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_tblSuggest_lblFreccia2_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_tblSuggest_lblFreccia2_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Guasto_gbxSearch_tblSearch_tblSuggest_lblFreccia2_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Guasto_tlpMenu_flpLeftMenu_lnkChangePage_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Guasto_tlpMenu_flpLeftMenu_lnkChangePage_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Guasto_tlpMenu_flpLeftMenu_lnkChangePage_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Guasto_tlpMenu_flpLeftMenu_lnkChangePage_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Guasto_tlpMenu_flpLeftMenu_lnkGlossary_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Guasto_tlpMenu_flpLeftMenu_lnkGlossary_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Guasto_tlpMenu_flpLeftMenu_lnkGlossary_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Guasto_tlpMenu_flpLeftMenu_lnkGlossary_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Guasto_tlpMenu_flpLeftMenu_lnkInfoGen_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Guasto_tlpMenu_flpLeftMenu_lnkInfoGen_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Guasto_tlpMenu_flpLeftMenu_lnkInfoGen_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Guasto_tlpMenu_flpLeftMenu_lnkInfoGen_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Guasto_tlpMenu_flpLeftMenu_lnkModPreAcc_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Guasto_tlpMenu_flpLeftMenu_lnkModPreAcc_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Guasto_tlpMenu_flpLeftMenu_lnkModPreAcc_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Guasto_tlpMenu_flpLeftMenu_lnkModPreAcc_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Guasto_tlpMenu_flpLeftMenu_lnkPrint_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Guasto_tlpMenu_flpLeftMenu_lnkPrint_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Guasto_tlpMenu_flpLeftMenu_lnkPrint_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Guasto_tlpMenu_flpLeftMenu_lnkPrint_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Home_tblHome_flwDOCNumber_lblDOCNumber_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Home_tblHome_flwDOCNumber_lblDOCNumber_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Home_tblHome_flwDOCNumber_lblDOCNumber_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Home_tblHome_flwDOCNumber_lblDOCNumber_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Home_tblHome_flwWDBNumber_lblWDBNumber_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Home_tblHome_flwWDBNumber_lblWDBNumber_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Home_tblHome_flwWDBNumber_lblWDBNumber_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Home_tblHome_flwWDBNumber_lblWDBNumber_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Home_tblHome_lblComplex_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Home_tblHome_lblComplex_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Home_tblHome_lblComplex_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Home_tblHome_lblComplex_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Home_tblHome_lblLast_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Home_tblHome_lblLast_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Home_tblHome_lblLast_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Home_tblHome_lblLast_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Home_tblHome_lblSimple_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Home_tblHome_lblSimple_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Home_tblHome_lblSimple_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Home_tblHome_lblSimple_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Home_tblHome_lnkHelp_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Home_tblHome_lnkHelp_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Home_tblHome_lnkHelp_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Home_tblHome_lnkHelp_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_dgvResult_colCodMotore_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_dgvResult_colCodMotore_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_dgvResult_colCodMotore_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_dgvResult_colCodMotore_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_dgvResult_colCv_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_dgvResult_colCv_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_dgvResult_colCv_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_dgvResult_colCv_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_dgvResult_colDataIn_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_dgvResult_colDataIn_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_dgvResult_colDataIn_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_dgvResult_colDataIn_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_dgvResult_colDataOut_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_dgvResult_colDataOut_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_dgvResult_colDataOut_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_dgvResult_colDataOut_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_dgvResult_colKw_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_dgvResult_colKw_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_dgvResult_colKw_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_dgvResult_colKw_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_dgvResult_colLinea_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_dgvResult_colLinea_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_dgvResult_colLinea_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_dgvResult_colLinea_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_dgvResult_colVeicolo_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_dgvResult_colVeicolo_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_dgvResult_colVeicolo_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_dgvResult_colVeicolo_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_dgvResult_colWDBNumber_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_dgvResult_colWDBNumber_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_dgvResult_colWDBNumber_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_dgvResult_colWDBNumber_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_dgvResult_ID_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_dgvResult_ID_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_dgvResult_ID_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_dgvResult_ID_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_gbxLast_tlpOpt_lblDate_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_gbxLast_tlpOpt_lblDate_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_gbxLast_tlpOpt_lblDate_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_gbxLast_tlpOpt_lblDate_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_gbxLast_tlpOpt_lblTop_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_gbxLast_tlpOpt_lblTop_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_gbxLast_tlpOpt_lblTop_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_gbxLast_tlpOpt_lblTop_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_gbxLast_tlpOpt_opt10_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_gbxLast_tlpOpt_opt10_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_gbxLast_tlpOpt_opt10_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_gbxLast_tlpOpt_opt10_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_gbxLast_tlpOpt_opt1M_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_gbxLast_tlpOpt_opt1M_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_gbxLast_tlpOpt_opt1M_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_gbxLast_tlpOpt_opt1M_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_gbxLast_tlpOpt_opt1W_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_gbxLast_tlpOpt_opt1W_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_gbxLast_tlpOpt_opt1W_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_gbxLast_tlpOpt_opt1W_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_gbxLast_tlpOpt_opt25_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_gbxLast_tlpOpt_opt25_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_gbxLast_tlpOpt_opt25_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_gbxLast_tlpOpt_opt25_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_gbxLast_tlpOpt_opt2D_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_gbxLast_tlpOpt_opt2D_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_gbxLast_tlpOpt_opt2D_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_gbxLast_tlpOpt_opt2D_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_gbxLast_tlpOpt_opt5_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_gbxLast_tlpOpt_opt5_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_gbxLast_tlpOpt_opt5_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_gbxLast_tlpOpt_opt5_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_gbxLast_tlpOpt_opt50_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_gbxLast_tlpOpt_opt50_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_gbxLast_tlpOpt_opt50_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_gbxLast_tlpOpt_opt50_IT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_gbxLast_tlpOpt_opt5D_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_gbxLast_tlpOpt_opt5D_EN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WDBLBL_Main_pnlPage_Last_gbxLast_tlpOpt_opt5D_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Last_gbxLast_tlpOpt_opt5D_IT", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
