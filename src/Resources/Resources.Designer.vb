Option Strict On
Option Explicit On


Namespace My.Resources
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '<summary>
        '  Restituisce l'istanza di ResourceManager nella cache utilizzata da questa classe.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '<summary>
        '  Esegue l'override della proprietà CurrentUICulture del thread corrente per tutte le
        '  ricerche di risorse eseguite utilizzando questa classe di risorse fortemente tipizzata.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property ___ATTENZIONE___() As String
            Get
                Return ResourceManager.GetString("___ATTENZIONE___", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property avvisopk_IT() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("avvisopk_IT", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property avvisopknodemo_IT() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("avvisopknodemo_IT", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property BANDIERA_DE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BANDIERA_DE", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property BANDIERA_EN() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BANDIERA_EN", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property BANDIERA_ES() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BANDIERA_ES", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property BANDIERA_FR() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BANDIERA_FR", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property BANDIERA_IT() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BANDIERA_IT", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property BANDIERA_RU() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BANDIERA_RU", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property DISCLAIMER_EN() As String
            Get
                Return ResourceManager.GetString("DISCLAIMER_EN", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property DISCLAIMER_IT() As String
            Get
                Return ResourceManager.GetString("DISCLAIMER_IT", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property Legal_EN() As String
            Get
                Return ResourceManager.GetString("Legal_EN", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property Legal_IT() As String
            Get
                Return ResourceManager.GetString("Legal_IT", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property orangeshops32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("orangeshops32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property PRIVACY_EN() As String
            Get
                Return ResourceManager.GetString("PRIVACY_EN", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property PRIVACY_IT() As String
            Get
                Return ResourceManager.GetString("PRIVACY_IT", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Icon.
        '</summary>
        Friend ReadOnly Property ProductIcon() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("ProductIcon", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property
        
        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property WDBBTN_albero() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WDBBTN_albero", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property WDBBTN_back() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WDBBTN_back", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property WDBBTN_go() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WDBBTN_go", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property WDBBTN_help() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WDBBTN_help", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property WDBBTN_home() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WDBBTN_home", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property WDBBTN_indietro() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WDBBTN_indietro", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property WDBBTN_indietro_g() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WDBBTN_indietro_g", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property WDBBTN_info() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WDBBTN_info", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property WDBBTN_last() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WDBBTN_last", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property WDBBTN_last_g() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WDBBTN_last_g", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property WDBBTN_link() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WDBBTN_link", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property WDBBTN_print() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WDBBTN_print", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property WDBBTN_start() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WDBBTN_start", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property WDBBTN_start_g() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WDBBTN_start_g", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property WDBBTN_web() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WDBBTN_web", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_ConnectCenter_pnlContent_pnlContent_btnAnnulla_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_ConnectCenter_pnlContent_pnlContent_btnAnnulla_EN", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_ConnectCenter_pnlContent_pnlContent_btnAnnulla_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_ConnectCenter_pnlContent_pnlContent_btnAnnulla_IT", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_ConnectCenter_pnlContent_pnlContent_btnHelp_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_ConnectCenter_pnlContent_pnlContent_btnHelp_EN", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_ConnectCenter_pnlContent_pnlContent_btnHelp_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_ConnectCenter_pnlContent_pnlContent_btnHelp_IT", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_ConnectCenter_pnlContent_pnlContent_btnOK_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_ConnectCenter_pnlContent_pnlContent_btnOK_EN", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_ConnectCenter_pnlContent_pnlContent_btnOK_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_ConnectCenter_pnlContent_pnlContent_btnOK_IT", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_ConnectCenter_pnlContent_pnlContent_flpCC_chkAltro_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_ConnectCenter_pnlContent_pnlContent_flpCC_chkAltro_EN", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_ConnectCenter_pnlContent_pnlContent_flpCC_chkAltro_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_ConnectCenter_pnlContent_pnlContent_flpCC_chkAltro_IT", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_ConnectCenter_pnlContent_pnlContent_flpCC_chkAzz_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_ConnectCenter_pnlContent_pnlContent_flpCC_chkAzz_EN", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_ConnectCenter_pnlContent_pnlContent_flpCC_chkAzz_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_ConnectCenter_pnlContent_pnlContent_flpCC_chkAzz_IT", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_ConnectCenter_pnlContent_pnlContent_flpCC_chkCing_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_ConnectCenter_pnlContent_pnlContent_flpCC_chkCing_EN", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_ConnectCenter_pnlContent_pnlContent_flpCC_chkCing_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_ConnectCenter_pnlContent_pnlContent_flpCC_chkCing_IT", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_ConnectCenter_pnlContent_pnlContent_flpCC_chkCodG_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_ConnectCenter_pnlContent_pnlContent_flpCC_chkCodG_EN", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_ConnectCenter_pnlContent_pnlContent_flpCC_chkCodG_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_ConnectCenter_pnlContent_pnlContent_flpCC_chkCodG_IT", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_ConnectCenter_pnlContent_pnlContent_flpCC_chkMecc_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_ConnectCenter_pnlContent_pnlContent_flpCC_chkMecc_EN", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_ConnectCenter_pnlContent_pnlContent_flpCC_chkMecc_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_ConnectCenter_pnlContent_pnlContent_flpCC_chkMecc_IT", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_ConnectCenter_pnlContent_pnlContent_flpCC_chkOlii_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_ConnectCenter_pnlContent_pnlContent_flpCC_chkOlii_EN", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_ConnectCenter_pnlContent_pnlContent_flpCC_chkOlii_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_ConnectCenter_pnlContent_pnlContent_flpCC_chkOlii_IT", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_ConnectCenter_pnlContent_pnlContent_flpCC_chkRuote_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_ConnectCenter_pnlContent_pnlContent_flpCC_chkRuote_EN", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_ConnectCenter_pnlContent_pnlContent_flpCC_chkRuote_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_ConnectCenter_pnlContent_pnlContent_flpCC_chkRuote_IT", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_ConnectCenter_pnlContent_pnlContent_flpCC_chkSche_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_ConnectCenter_pnlContent_pnlContent_flpCC_chkSche_EN", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_ConnectCenter_pnlContent_pnlContent_flpCC_chkSche_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_ConnectCenter_pnlContent_pnlContent_flpCC_chkSche_IT", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_ConnectCenter_pnlContent_pnlContent_flpCC_chkTagl_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_ConnectCenter_pnlContent_pnlContent_flpCC_chkTagl_EN", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_ConnectCenter_pnlContent_pnlContent_flpCC_chkTagl_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_ConnectCenter_pnlContent_pnlContent_flpCC_chkTagl_IT", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_ConnectCenter_pnlContent_pnlContent_flpCC_chkTemp_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_ConnectCenter_pnlContent_pnlContent_flpCC_chkTemp_EN", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_ConnectCenter_pnlContent_pnlContent_flpCC_chkTemp_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_ConnectCenter_pnlContent_pnlContent_flpCC_chkTemp_IT", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_ConnectCenter_pnlContent_pnlContent_flpCC_lblNote_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_ConnectCenter_pnlContent_pnlContent_flpCC_lblNote_EN", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_ConnectCenter_pnlContent_pnlContent_flpCC_lblNote_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_ConnectCenter_pnlContent_pnlContent_flpCC_lblNote_IT", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_ConnectCenter_pnlContent_pnlContent_lblNBKO_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_ConnectCenter_pnlContent_pnlContent_lblNBKO_EN", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_ConnectCenter_pnlContent_pnlContent_lblNBKO_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_ConnectCenter_pnlContent_pnlContent_lblNBKO_IT", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_ConnectCenter_pnlHeader_lblTitle_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_ConnectCenter_pnlHeader_lblTitle_EN", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_ConnectCenter_pnlHeader_lblTitle_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_ConnectCenter_pnlHeader_lblTitle_IT", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_ConnectCenter_tabCtrl_tabHelp_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_ConnectCenter_tabCtrl_tabHelp_EN", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_ConnectCenter_tabCtrl_tabHelp_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_ConnectCenter_tabCtrl_tabHelp_IT", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_ConnectCenter_tabCtrl_tabRequest_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_ConnectCenter_tabCtrl_tabRequest_EN", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_ConnectCenter_tabCtrl_tabRequest_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_ConnectCenter_tabCtrl_tabRequest_IT", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_CONTRIB_pnlCONTRIB_btnAnnulla_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_CONTRIB_pnlCONTRIB_btnAnnulla_IT", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_CONTRIB_pnlCONTRIB_btnInvia_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_CONTRIB_pnlCONTRIB_btnInvia_IT", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_CONTRIB_pnlCONTRIB_lblAnnulla_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_CONTRIB_pnlCONTRIB_lblAnnulla_EN", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_CONTRIB_pnlCONTRIB_lblInfo_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_CONTRIB_pnlCONTRIB_lblInfo_EN", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_CONTRIB_pnlCONTRIB_lblInfo_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_CONTRIB_pnlCONTRIB_lblInfo_IT", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_CONTRIB_pnlCONTRIB_lblInvia_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_CONTRIB_pnlCONTRIB_lblInvia_EN", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_CONTRIB_pnlHeader_lblTitle_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_CONTRIB_pnlHeader_lblTitle_EN", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_CONTRIB_pnlHeader_lblTitle_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_CONTRIB_pnlHeader_lblTitle_IT", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_Feedback_btnOK_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Feedback_btnOK_EN", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_Feedback_btnOK_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Feedback_btnOK_IT", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_Feedback_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Feedback_EN", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_Feedback_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Feedback_IT", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_Feedback_pnlHeader_lblTitle_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Feedback_pnlHeader_lblTitle_EN", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_Feedback_pnlHeader_lblTitle_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Feedback_pnlHeader_lblTitle_IT", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_Impostazioni_btnOK_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_btnOK_EN", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_Impostazioni_btnOK_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_btnOK_IT", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_Impostazioni_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_EN", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_Impostazioni_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_IT", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_Impostazioni_lnkPrint_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_lnkPrint_EN", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_Impostazioni_lnkPrint_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_lnkPrint_IT", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_Impostazioni_pnlHeader_lblTitle_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlHeader_lblTitle_EN", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_Impostazioni_pnlHeader_lblTitle_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlHeader_lblTitle_IT", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_lblRenew_lblRenew_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_lblRenew_lblRenew_EN", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_lblRenew_lblRenew_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_lblRenew_lblRenew_IT", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_pnlLicense_pnlLicense_lblAddress_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_pnlLicense_pnlLicense_lblAddress_EN", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_pnlLicense_pnlLicense_lblCAP_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_pnlLicense_pnlLicense_lblCAP_EN", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_pnlLicense_pnlLicense_lblCAP_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_pnlLicense_pnlLicense_lblCAP_IT", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_pnlLicense_pnlLicense_lblCell_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_pnlLicense_pnlLicense_lblCell_EN", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_pnlLicense_pnlLicense_lblCell_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_pnlLicense_pnlLicense_lblCell_IT", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_pnlLicense_pnlLicense_lblCF_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_pnlLicense_pnlLicense_lblCF_EN", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_pnlLicense_pnlLicense_lblCF_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_pnlLicense_pnlLicense_lblCF_IT", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_pnlLicense_pnlLicense_lblCity_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_pnlLicense_pnlLicense_lblCity_EN", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_pnlLicense_pnlLicense_lblCity_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_pnlLicense_pnlLicense_lblCity_IT", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_pnlLicense_pnlLicense_lblEmail_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_pnlLicense_pnlLicense_lblEmail_EN", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_pnlLicense_pnlLicense_lblName_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_pnlLicense_pnlLicense_lblName_EN", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_pnlLicense_pnlLicense_lblName_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_pnlLicense_pnlLicense_lblName_IT", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_pnlLicense_pnlLicense_lblPassword_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_pnlLicense_pnlLicense_lblPassword_EN", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_pnlLicense_pnlLicense_lblPassword_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_pnlLicense_pnlLicense_lblPassword_IT", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_pnlLicense_pnlLicense_lblPIVA_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_pnlLicense_pnlLicense_lblPIVA_EN", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_pnlLicense_pnlLicense_lblPIVA_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_pnlLicense_pnlLicense_lblPIVA_IT", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_pnlLicense_pnlLicense_lblRequired_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_pnlLicense_pnlLicense_lblRequired_EN", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_pnlLicense_pnlLicense_lblRequired_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_pnlLicense_pnlLicense_lblRequired_IT", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_pnlLicense_pnlLicense_lblState_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_pnlLicense_pnlLicense_lblState_EN", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_pnlLicense_pnlLicense_lblState_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_pnlLicense_pnlLicense_lblState_IT", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_pnlLicense_pnlLicense_lblTel_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_pnlLicense_pnlLicense_lblTel_EN", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_pnlLicense_pnlLicense_lblTel_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_pnlLicense_pnlLicense_lblTel_IT", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_pnlLicense_pnlLicense_lblUserID_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_pnlLicense_pnlLicense_lblUserID_EN", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_pnlLicense_pnlLicense_lblUserID_IT() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_pnlLicense_pnlLicense_lblUserID_IT", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Cerca una stringa localizzata.
        '</summary>
        Friend ReadOnly Property WDBLBL_Impostazioni_pnlStep_pnlLicense_pnlLicense_lblWarn_EN() As String
            Get
                Return ResourceManager.GetString("WDBLBL_Impostazioni_pnlStep_pnlLicense_pnlLicense_lblWarn_EN", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
