Option Strict On
Option Explicit On


Namespace My.Resources
    
    Partial Friend Module Resources
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_CarDetail_tlpMenu_flpLeftMenu_lnkSite_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_CarDetail_tlpMenu_flpLeftMenu_lnkSite_IT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_CarDetail_tlpMenu_flpRightMenu_lnkHelp_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_CarDetail_tlpMenu_flpRightMenu_lnkHelp_EN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_CarDetail_tlpMenu_flpRightMenu_lnkHelp_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_CarDetail_tlpMenu_flpRightMenu_lnkHelp_IT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_dgvResult_colCodMotore_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_dgvResult_colCodMotore_EN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_dgvResult_colCodMotore_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_dgvResult_colCodMotore_IT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_dgvResult_colCv_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_dgvResult_colCv_EN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_dgvResult_colCv_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_dgvResult_colCv_IT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_dgvResult_colDataIn_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_dgvResult_colDataIn_EN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_dgvResult_colDataIn_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_dgvResult_colDataIn_IT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_dgvResult_colDataOut_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_dgvResult_colDataOut_EN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_dgvResult_colDataOut_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_dgvResult_colDataOut_IT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_dgvResult_colKw_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_dgvResult_colKw_EN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_dgvResult_colKw_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_dgvResult_colKw_IT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_dgvResult_colLinea_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_dgvResult_colLinea_EN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_dgvResult_colLinea_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_dgvResult_colLinea_IT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_dgvResult_colVeicolo_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_dgvResult_colVeicolo_EN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_dgvResult_colVeicolo_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_dgvResult_colVeicolo_IT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_dgvResult_colWDBNumber_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_dgvResult_colWDBNumber_EN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_dgvResult_colWDBNumber_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_dgvResult_colWDBNumber_IT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_dgvResult_ID_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_dgvResult_ID_EN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_dgvResult_ID_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_dgvResult_ID_IT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_gbAlimMark_chkTuttiMarchi_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_gbAlimMark_chkTuttiMarchi_EN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_gbAlimMark_chkTuttiMarchi_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_gbAlimMark_chkTuttiMarchi_IT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_gbAlimMark_tlpAlimMarca_selAlimentazione_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_gbAlimMark_tlpAlimMarca_selAlimentazione_EN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_gbAlimMark_tlpAlimMarca_selAlimentazione_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_gbAlimMark_tlpAlimMarca_selAlimentazione_IT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_gbAlimMark_tlpAlimMarca_selMarca_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_gbAlimMark_tlpAlimMarca_selMarca_EN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_gbAlimMark_tlpAlimMarca_selMarca_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_gbAlimMark_tlpAlimMarca_selMarca_IT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_gbSelections_tblComplex_selAnno_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_gbSelections_tblComplex_selAnno_EN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_gbSelections_tblComplex_selAnno_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_gbSelections_tblComplex_selAnno_IT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_gbSelections_tblComplex_selCodMotore__EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_gbSelections_tblComplex_selCodMotore__EN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_gbSelections_tblComplex_selCodMotore_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_gbSelections_tblComplex_selCodMotore_IT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_gbSelections_tblComplex_selExtra_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_gbSelections_tblComplex_selExtra_EN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_gbSelections_tblComplex_selExtra_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_gbSelections_tblComplex_selExtra_IT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_gbSelections_tblComplex_selKwCV_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_gbSelections_tblComplex_selKwCV_EN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_gbSelections_tblComplex_selKwCV_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_gbSelections_tblComplex_selKwCV_IT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_gbSelections_tblComplex_selLinea_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_gbSelections_tblComplex_selLinea_EN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_gbSelections_tblComplex_selLinea_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_gbSelections_tblComplex_selLinea_IT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_gbSelections_tblComplex_selModello_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_gbSelections_tblComplex_selModello_EN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_gbSelections_tblComplex_selModello_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_gbSelections_tblComplex_selModello_IT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_gbSelections_tblComplex_selMotorizzazione_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_gbSelections_tblComplex_selMotorizzazione_EN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_gbSelections_tblComplex_selMotorizzazione_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_gbSelections_tblComplex_selMotorizzazione_IT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_gbSelections_tblComplex_selSagoma_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_gbSelections_tblComplex_selSagoma_EN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_gbSelections_tblComplex_selSagoma_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_gbSelections_tblComplex_selSagoma_IT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_lblVeicoli_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_lblVeicoli_EN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_lblVeicoli_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_lblVeicoli_IT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_tlpMenu_flpLeftMenu_lnkChangePage_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_tlpMenu_flpLeftMenu_lnkChangePage_EN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_tlpMenu_flpLeftMenu_lnkChangePage_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_tlpMenu_flpLeftMenu_lnkChangePage_IT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_tlpMenu_flpLeftMenu_lnkClear_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_tlpMenu_flpLeftMenu_lnkClear_EN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_tlpMenu_flpLeftMenu_lnkClear_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_tlpMenu_flpLeftMenu_lnkClear_IT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_tlpMenu_flpLeftMenu_lnkCode_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_tlpMenu_flpLeftMenu_lnkCode_EN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_tlpMenu_flpLeftMenu_lnkCode_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_tlpMenu_flpLeftMenu_lnkCode_IT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_tlpMenu_flpLeftMenu_lnkDetail_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_tlpMenu_flpLeftMenu_lnkDetail_EN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_tlpMenu_flpLeftMenu_lnkDetail_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_tlpMenu_flpLeftMenu_lnkDetail_IT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_tlpMenu_flpLeftMenu_lnkGlossary_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_tlpMenu_flpLeftMenu_lnkGlossary_EN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_tlpMenu_flpLeftMenu_lnkGlossary_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_tlpMenu_flpLeftMenu_lnkGlossary_IT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_tlpMenu_flpLeftMenu_lnkHome_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_tlpMenu_flpLeftMenu_lnkHome_EN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_tlpMenu_flpLeftMenu_lnkHome_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_tlpMenu_flpLeftMenu_lnkHome_IT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_tlpMenu_flpLeftMenu_lnkInfoGen_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_tlpMenu_flpLeftMenu_lnkInfoGen_EN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_tlpMenu_flpLeftMenu_lnkInfoGen_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_tlpMenu_flpLeftMenu_lnkInfoGen_IT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_tlpMenu_flpLeftMenu_lnkMail_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_tlpMenu_flpLeftMenu_lnkMail_EN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_tlpMenu_flpLeftMenu_lnkMail_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_tlpMenu_flpLeftMenu_lnkMail_IT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_tlpMenu_flpLeftMenu_lnkModPreAcc_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_tlpMenu_flpLeftMenu_lnkModPreAcc_EN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_tlpMenu_flpLeftMenu_lnkModPreAcc_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_tlpMenu_flpLeftMenu_lnkModPreAcc_IT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_tlpMenu_flpLeftMenu_lnkPrint_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_tlpMenu_flpLeftMenu_lnkPrint_EN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_tlpMenu_flpLeftMenu_lnkPrint_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_tlpMenu_flpLeftMenu_lnkPrint_IT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_tlpMenu_flpLeftMenu_lnkSecurity_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_tlpMenu_flpLeftMenu_lnkSecurity_EN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_tlpMenu_flpLeftMenu_lnkSecurity_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_tlpMenu_flpLeftMenu_lnkSecurity_IT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_tlpMenu_flpLeftMenu_lnkSite_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_tlpMenu_flpLeftMenu_lnkSite_EN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_tlpMenu_flpLeftMenu_lnkSite_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_tlpMenu_flpLeftMenu_lnkSite_IT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_tlpMenu_flpRightMenu_lnkHelp_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_tlpMenu_flpRightMenu_lnkHelp_EN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Complex_tlpMenu_flpRightMenu_lnkHelp_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Complex_tlpMenu_flpRightMenu_lnkHelp_IT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Direct_dgvResult_colCodMotore_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Direct_dgvResult_colCodMotore_EN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Direct_dgvResult_colCodMotore_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Direct_dgvResult_colCodMotore_IT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Direct_dgvResult_colDataIn_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Direct_dgvResult_colDataIn_EN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Direct_dgvResult_colDataIn_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Direct_dgvResult_colDataIn_IT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Direct_dgvResult_colDataOut_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Direct_dgvResult_colDataOut_EN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Direct_dgvResult_colDataOut_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Direct_dgvResult_colDataOut_IT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Direct_dgvResult_colKw_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Direct_dgvResult_colKw_EN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Direct_dgvResult_colKw_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Direct_dgvResult_colKw_IT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Direct_dgvResult_colLinea_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Direct_dgvResult_colLinea_EN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Direct_dgvResult_colLinea_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Direct_dgvResult_colLinea_IT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Direct_dgvResult_colVeicolo_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Direct_dgvResult_colVeicolo_EN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Direct_dgvResult_colVeicolo_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Direct_dgvResult_colVeicolo_IT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Direct_dgvResult_colWDBNumber_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Direct_dgvResult_colWDBNumber_EN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Direct_dgvResult_colWDBNumber_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Direct_dgvResult_colWDBNumber_IT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Direct_gbxSearch_tblSearch_optTechDoc_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Direct_gbxSearch_tblSearch_optTechDoc_EN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Direct_gbxSearch_tblSearch_optTechDoc_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Direct_gbxSearch_tblSearch_optTechDoc_IT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Direct_gbxSearch_tblSearch_optVIN_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Direct_gbxSearch_tblSearch_optVIN_EN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Direct_gbxSearch_tblSearch_optVIN_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Direct_gbxSearch_tblSearch_optVIN_IT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Direct_gbxSearch_tblSearch_optWDBNumber_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Direct_gbxSearch_tblSearch_optWDBNumber_EN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Direct_gbxSearch_tblSearch_optWDBNumber_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Direct_gbxSearch_tblSearch_optWDBNumber_IT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Direct_lblVeicoli_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Direct_lblVeicoli_EN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Direct_lblVeicoli_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Direct_lblVeicoli_IT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Direct_tlpMenu_flpLeftMenu_lnkBack_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Direct_tlpMenu_flpLeftMenu_lnkBack_EN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Direct_tlpMenu_flpLeftMenu_lnkBack_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Direct_tlpMenu_flpLeftMenu_lnkBack_IT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Direct_tlpMenu_flpLeftMenu_lnkChangePage_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Direct_tlpMenu_flpLeftMenu_lnkChangePage_EN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Direct_tlpMenu_flpLeftMenu_lnkChangePage_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Direct_tlpMenu_flpLeftMenu_lnkChangePage_IT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Direct_tlpMenu_flpLeftMenu_lnkCode_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Direct_tlpMenu_flpLeftMenu_lnkCode_EN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Direct_tlpMenu_flpLeftMenu_lnkCode_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Direct_tlpMenu_flpLeftMenu_lnkCode_IT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Direct_tlpMenu_flpLeftMenu_lnkDetail_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Direct_tlpMenu_flpLeftMenu_lnkDetail_EN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Direct_tlpMenu_flpLeftMenu_lnkDetail_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Direct_tlpMenu_flpLeftMenu_lnkDetail_IT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Direct_tlpMenu_flpLeftMenu_lnkGlossary_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Direct_tlpMenu_flpLeftMenu_lnkGlossary_EN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Direct_tlpMenu_flpLeftMenu_lnkGlossary_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Direct_tlpMenu_flpLeftMenu_lnkGlossary_IT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Direct_tlpMenu_flpLeftMenu_lnkInfoGen_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Direct_tlpMenu_flpLeftMenu_lnkInfoGen_EN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Direct_tlpMenu_flpLeftMenu_lnkInfoGen_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Direct_tlpMenu_flpLeftMenu_lnkInfoGen_IT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Direct_tlpMenu_flpLeftMenu_lnkMail_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Direct_tlpMenu_flpLeftMenu_lnkMail_EN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Direct_tlpMenu_flpLeftMenu_lnkMail_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Direct_tlpMenu_flpLeftMenu_lnkMail_IT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Direct_tlpMenu_flpLeftMenu_lnkMain_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Direct_tlpMenu_flpLeftMenu_lnkMain_EN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WDBLBL_Main_pnlPage_Direct_tlpMenu_flpLeftMenu_lnkMain_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Main_pnlPage_Direct_tlpMenu_flpLeftMenu_lnkMain_IT", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
