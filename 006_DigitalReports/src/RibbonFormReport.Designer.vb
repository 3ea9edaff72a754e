Imports DevExpress.XtraPrinting.Preview

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RibbonFormReport
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RibbonFormReport))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem52 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem52 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem53 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem53 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem54 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem54 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem55 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem55 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip5 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem56 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem56 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip6 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem57 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem57 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip7 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem58 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem58 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip8 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem59 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem59 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip9 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem60 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem60 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip10 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem61 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem61 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip11 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem62 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem62 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip12 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem63 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem63 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip13 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem64 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem64 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip14 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem65 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem65 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip15 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem66 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem66 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip16 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem67 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem67 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip17 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem68 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem68 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip18 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem69 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem69 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip19 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem70 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem70 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip20 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem71 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem71 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip21 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem72 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem72 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip22 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem73 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem73 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip23 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem74 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem74 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip24 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem75 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem75 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip25 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem76 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem76 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip26 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem77 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem77 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip27 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem78 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem78 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip28 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem79 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem79 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip29 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem80 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem80 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip30 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem81 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem81 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip31 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem82 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem82 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip32 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem83 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem83 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip33 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem84 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem84 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip34 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem85 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem85 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip35 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem86 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem86 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip36 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem87 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem87 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip37 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem88 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem88 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip38 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem89 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem89 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip39 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem90 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem90 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip40 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem91 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem91 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip41 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem92 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem92 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip42 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem93 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem93 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip43 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem94 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem94 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip44 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem95 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem95 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip45 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem96 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem96 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip46 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem97 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem97 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip47 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem98 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem98 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip48 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem99 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem99 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl
        Me.PrintPreviewStaticItem1 = New DevExpress.XtraPrinting.Preview.PrintPreviewStaticItem
        Me.PrintPreviewStaticItem2 = New DevExpress.XtraPrinting.Preview.PrintPreviewStaticItem
        Me.PrintPreviewStaticItem3 = New DevExpress.XtraPrinting.Preview.PrintPreviewStaticItem
        Me.PrintPreviewStaticItem4 = New DevExpress.XtraPrinting.Preview.PrintPreviewStaticItem
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem
        Me.PrintPreviewStaticItem5 = New DevExpress.XtraPrinting.Preview.PrintPreviewStaticItem
        Me.PrintPreviewBarItem2 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintRibbonController1 = New DevExpress.XtraPrinting.Preview.PrintRibbonController
        Me.PrintControl1 = New DevExpress.XtraPrinting.Control.PrintControl
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar
        Me.BarStaticItem2 = New DevExpress.XtraBars.BarStaticItem
        Me.ZoomTrackBarEditItem1 = New DevExpress.XtraPrinting.Preview.ZoomTrackBarEditItem
        Me.RepositoryItemZoomTrackBar2 = New DevExpress.XtraEditors.Repository.RepositoryItemZoomTrackBar
        Me.PrintPreviewBarItem3 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem4 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem5 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem6 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem8 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem9 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem10 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem11 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem12 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem13 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem14 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem15 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem16 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem17 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem18 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem19 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem20 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem21 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem22 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem23 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem24 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem25 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem26 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem27 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem28 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem29 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem30 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem31 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem32 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem33 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem34 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem35 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem36 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem37 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem38 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem39 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem40 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem41 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem42 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem43 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem44 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem45 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem46 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem47 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewRibbonPage1 = New DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPage
        Me.PrintPreviewRibbonPageGroup2 = New DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup
        Me.PrintPreviewRibbonPageGroup3 = New DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup
        Me.PrintPreviewRibbonPageGroup4 = New DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup
        Me.PrintPreviewRibbonPageGroup5 = New DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup
        Me.PrintPreviewRibbonPageGroup6 = New DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup
        Me.PrintPreviewRibbonPageGroup7 = New DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup
        Me.RepositoryItemZoomTrackBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemZoomTrackBar
        Me.ClientPanel = New DevExpress.XtraEditors.PanelControl
        Me.PrintPreviewBarItem7 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem1 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintRibbonController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemZoomTrackBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemZoomTrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ClientPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ApplicationIcon = My.Resources.Resources.Ficheros
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.PrintPreviewStaticItem1, Me.PrintPreviewStaticItem2, Me.PrintPreviewStaticItem3, Me.PrintPreviewStaticItem4, Me.BarStaticItem1, Me.PrintPreviewStaticItem5, Me.PrintPreviewBarItem2, Me.PrintPreviewBarItem3, Me.PrintPreviewBarItem4, Me.PrintPreviewBarItem5, Me.PrintPreviewBarItem6, Me.PrintPreviewBarItem8, Me.PrintPreviewBarItem9, Me.PrintPreviewBarItem10, Me.PrintPreviewBarItem11, Me.PrintPreviewBarItem12, Me.PrintPreviewBarItem13, Me.PrintPreviewBarItem14, Me.PrintPreviewBarItem15, Me.PrintPreviewBarItem16, Me.PrintPreviewBarItem17, Me.PrintPreviewBarItem18, Me.PrintPreviewBarItem19, Me.PrintPreviewBarItem20, Me.PrintPreviewBarItem21, Me.PrintPreviewBarItem22, Me.PrintPreviewBarItem23, Me.PrintPreviewBarItem24, Me.PrintPreviewBarItem25, Me.PrintPreviewBarItem26, Me.PrintPreviewBarItem27, Me.PrintPreviewBarItem28, Me.PrintPreviewBarItem29, Me.PrintPreviewBarItem30, Me.PrintPreviewBarItem31, Me.PrintPreviewBarItem32, Me.PrintPreviewBarItem33, Me.PrintPreviewBarItem34, Me.PrintPreviewBarItem35, Me.PrintPreviewBarItem36, Me.PrintPreviewBarItem37, Me.PrintPreviewBarItem38, Me.PrintPreviewBarItem39, Me.PrintPreviewBarItem40, Me.PrintPreviewBarItem41, Me.PrintPreviewBarItem42, Me.PrintPreviewBarItem43, Me.PrintPreviewBarItem44, Me.PrintPreviewBarItem45, Me.PrintPreviewBarItem46, Me.PrintPreviewBarItem47, Me.BarStaticItem2, Me.ZoomTrackBarEditItem1})
        resources.ApplyResources(Me.RibbonControl, "RibbonControl")
        Me.RibbonControl.MaxItemId = 96
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.PrintPreviewRibbonPage1})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemZoomTrackBar1, Me.RepositoryItemZoomTrackBar2})
        Me.RibbonControl.SelectedPage = Me.PrintPreviewRibbonPage1
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        Me.RibbonControl.Toolbar.ItemLinks.Add(Me.PrintPreviewBarItem8)
        Me.RibbonControl.Toolbar.ItemLinks.Add(Me.PrintPreviewBarItem31)
        Me.RibbonControl.Toolbar.ItemLinks.Add(Me.PrintPreviewBarItem27)
        Me.RibbonControl.TransparentEditors = True
        '
        'PrintPreviewStaticItem1
        '
        resources.ApplyResources(Me.PrintPreviewStaticItem1, "PrintPreviewStaticItem1")
        Me.PrintPreviewStaticItem1.Id = 42
        Me.PrintPreviewStaticItem1.LeftIndent = 1
        Me.PrintPreviewStaticItem1.Name = "PrintPreviewStaticItem1"
        Me.PrintPreviewStaticItem1.RightIndent = 1
        Me.PrintPreviewStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
        Me.PrintPreviewStaticItem1.Type = "CurrentPageNo"
        '
        'PrintPreviewStaticItem2
        '
        Me.PrintPreviewStaticItem2.Id = 43
        Me.PrintPreviewStaticItem2.LeftIndent = 1
        Me.PrintPreviewStaticItem2.Name = "PrintPreviewStaticItem2"
        Me.PrintPreviewStaticItem2.RightIndent = 1
        Me.PrintPreviewStaticItem2.TextAlignment = System.Drawing.StringAlignment.Near
        Me.PrintPreviewStaticItem2.Type = "TotalPageNo"
        '
        'PrintPreviewStaticItem3
        '
        resources.ApplyResources(Me.PrintPreviewStaticItem3, "PrintPreviewStaticItem3")
        Me.PrintPreviewStaticItem3.Id = 44
        Me.PrintPreviewStaticItem3.LeftIndent = 1
        Me.PrintPreviewStaticItem3.Name = "PrintPreviewStaticItem3"
        Me.PrintPreviewStaticItem3.RightIndent = 1
        Me.PrintPreviewStaticItem3.TextAlignment = System.Drawing.StringAlignment.Near
        Me.PrintPreviewStaticItem3.Type = "ZoomFactor"
        '
        'PrintPreviewStaticItem4
        '
        resources.ApplyResources(Me.PrintPreviewStaticItem4, "PrintPreviewStaticItem4")
        Me.PrintPreviewStaticItem4.Id = 45
        Me.PrintPreviewStaticItem4.LeftIndent = 1
        Me.PrintPreviewStaticItem4.Name = "PrintPreviewStaticItem4"
        Me.PrintPreviewStaticItem4.RightIndent = 1
        Me.PrintPreviewStaticItem4.TextAlignment = System.Drawing.StringAlignment.Near
        Me.PrintPreviewStaticItem4.Type = "PageOfPages"
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Id = 46
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'PrintPreviewStaticItem5
        '
        Me.PrintPreviewStaticItem5.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        resources.ApplyResources(Me.PrintPreviewStaticItem5, "PrintPreviewStaticItem5")
        Me.PrintPreviewStaticItem5.Id = 47
        Me.PrintPreviewStaticItem5.Name = "PrintPreviewStaticItem5"
        Me.PrintPreviewStaticItem5.TextAlignment = System.Drawing.StringAlignment.Near
        Me.PrintPreviewStaticItem5.Type = "ZoomFactorText"
        '
        'PrintPreviewBarItem2
        '
        Me.PrintPreviewBarItem2.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        resources.ApplyResources(Me.PrintPreviewBarItem2, "PrintPreviewBarItem2")
        Me.PrintPreviewBarItem2.Command = DevExpress.XtraPrinting.PrintingSystemCommand.DocumentMap
        Me.PrintPreviewBarItem2.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem2.Enabled = False
        Me.PrintPreviewBarItem2.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_DocumentMap
        Me.PrintPreviewBarItem2.Id = 49
        Me.PrintPreviewBarItem2.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_DocumentMapLarge
        Me.PrintPreviewBarItem2.Name = "PrintPreviewBarItem2"
        SuperToolTip1.FixedTooltipWidth = True
        resources.ApplyResources(ToolTipTitleItem52, "ToolTipTitleItem1")
        ToolTipItem52.LeftIndent = 6
        resources.ApplyResources(ToolTipItem52, "ToolTipItem1")
        SuperToolTip1.Items.Add(ToolTipTitleItem52)
        SuperToolTip1.Items.Add(ToolTipItem52)
        SuperToolTip1.MaxWidth = 210
        Me.PrintPreviewBarItem2.SuperTip = SuperToolTip1
        '
        'PrintRibbonController1
        '
        Me.PrintRibbonController1.PrintControl = Me.PrintControl1
        Me.PrintRibbonController1.RibbonControl = Me.RibbonControl
        Me.PrintRibbonController1.RibbonStatusBar = Me.RibbonStatusBar
        '
        'PrintControl1
        '
        resources.ApplyResources(Me.PrintControl1, "PrintControl1")
        Me.PrintControl1.Name = "PrintControl1"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.ItemLinks.Add(Me.PrintPreviewStaticItem1, True)
        Me.RibbonStatusBar.ItemLinks.Add(Me.PrintPreviewStaticItem2, True)
        Me.RibbonStatusBar.ItemLinks.Add(Me.PrintPreviewStaticItem3, True)
        Me.RibbonStatusBar.ItemLinks.Add(Me.PrintPreviewStaticItem4)
        Me.RibbonStatusBar.ItemLinks.Add(Me.BarStaticItem1, True)
        Me.RibbonStatusBar.ItemLinks.Add(Me.PrintPreviewStaticItem5)
        Me.RibbonStatusBar.ItemLinks.Add(Me.BarStaticItem2, True)
        Me.RibbonStatusBar.ItemLinks.Add(Me.ZoomTrackBarEditItem1)
        resources.ApplyResources(Me.RibbonStatusBar, "RibbonStatusBar")
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        '
        'BarStaticItem2
        '
        Me.BarStaticItem2.Id = 94
        Me.BarStaticItem2.Name = "BarStaticItem2"
        Me.BarStaticItem2.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'ZoomTrackBarEditItem1
        '
        Me.ZoomTrackBarEditItem1.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.ZoomTrackBarEditItem1.ContextSpecifier = Me.PrintRibbonController1
        Me.ZoomTrackBarEditItem1.Edit = Me.RepositoryItemZoomTrackBar2
        Me.ZoomTrackBarEditItem1.EditValue = 90
        Me.ZoomTrackBarEditItem1.Enabled = False
        Me.ZoomTrackBarEditItem1.Id = 95
        Me.ZoomTrackBarEditItem1.Name = "ZoomTrackBarEditItem1"
        resources.ApplyResources(Me.ZoomTrackBarEditItem1, "ZoomTrackBarEditItem1")
        '
        'RepositoryItemZoomTrackBar2
        '
        Me.RepositoryItemZoomTrackBar2.AllowFocused = False
        Me.RepositoryItemZoomTrackBar2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RepositoryItemZoomTrackBar2.Maximum = 180
        Me.RepositoryItemZoomTrackBar2.Name = "RepositoryItemZoomTrackBar2"
        Me.RepositoryItemZoomTrackBar2.ScrollThumbStyle = DevExpress.XtraEditors.Repository.ScrollThumbStyle.ArrowDownRight
        Me.RepositoryItemZoomTrackBar2.UseParentBackground = True
        '
        'PrintPreviewBarItem3
        '
        Me.PrintPreviewBarItem3.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        resources.ApplyResources(Me.PrintPreviewBarItem3, "PrintPreviewBarItem3")
        Me.PrintPreviewBarItem3.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Parameters
        Me.PrintPreviewBarItem3.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem3.Enabled = False
        Me.PrintPreviewBarItem3.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_Parameters
        Me.PrintPreviewBarItem3.Id = 50
        Me.PrintPreviewBarItem3.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ParametersLarge
        Me.PrintPreviewBarItem3.Name = "PrintPreviewBarItem3"
        SuperToolTip2.FixedTooltipWidth = True
        resources.ApplyResources(ToolTipTitleItem53, "ToolTipTitleItem2")
        ToolTipItem53.LeftIndent = 6
        resources.ApplyResources(ToolTipItem53, "ToolTipItem2")
        SuperToolTip2.Items.Add(ToolTipTitleItem53)
        SuperToolTip2.Items.Add(ToolTipItem53)
        SuperToolTip2.MaxWidth = 210
        Me.PrintPreviewBarItem3.SuperTip = SuperToolTip2
        '
        'PrintPreviewBarItem4
        '
        resources.ApplyResources(Me.PrintPreviewBarItem4, "PrintPreviewBarItem4")
        Me.PrintPreviewBarItem4.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Find
        Me.PrintPreviewBarItem4.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem4.Enabled = False
        Me.PrintPreviewBarItem4.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_Find
        Me.PrintPreviewBarItem4.Id = 51
        Me.PrintPreviewBarItem4.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_FindLarge
        Me.PrintPreviewBarItem4.Name = "PrintPreviewBarItem4"
        SuperToolTip3.FixedTooltipWidth = True
        resources.ApplyResources(ToolTipTitleItem54, "ToolTipTitleItem3")
        ToolTipItem54.LeftIndent = 6
        resources.ApplyResources(ToolTipItem54, "ToolTipItem3")
        SuperToolTip3.Items.Add(ToolTipTitleItem54)
        SuperToolTip3.Items.Add(ToolTipItem54)
        SuperToolTip3.MaxWidth = 210
        Me.PrintPreviewBarItem4.SuperTip = SuperToolTip3
        '
        'PrintPreviewBarItem5
        '
        Me.PrintPreviewBarItem5.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        resources.ApplyResources(Me.PrintPreviewBarItem5, "PrintPreviewBarItem5")
        Me.PrintPreviewBarItem5.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Customize
        Me.PrintPreviewBarItem5.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem5.Enabled = False
        Me.PrintPreviewBarItem5.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_Customize
        Me.PrintPreviewBarItem5.Id = 52
        Me.PrintPreviewBarItem5.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_CustomizeLarge
        Me.PrintPreviewBarItem5.Name = "PrintPreviewBarItem5"
        SuperToolTip4.FixedTooltipWidth = True
        resources.ApplyResources(ToolTipTitleItem55, "ToolTipTitleItem4")
        ToolTipItem55.LeftIndent = 6
        resources.ApplyResources(ToolTipItem55, "ToolTipItem4")
        SuperToolTip4.Items.Add(ToolTipTitleItem55)
        SuperToolTip4.Items.Add(ToolTipItem55)
        SuperToolTip4.MaxWidth = 210
        Me.PrintPreviewBarItem5.SuperTip = SuperToolTip4
        '
        'PrintPreviewBarItem6
        '
        Me.PrintPreviewBarItem6.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        resources.ApplyResources(Me.PrintPreviewBarItem6, "PrintPreviewBarItem6")
        Me.PrintPreviewBarItem6.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Print
        Me.PrintPreviewBarItem6.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem6.Enabled = False
        Me.PrintPreviewBarItem6.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_Print
        Me.PrintPreviewBarItem6.Id = 53
        Me.PrintPreviewBarItem6.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_PrintLarge
        Me.PrintPreviewBarItem6.Name = "PrintPreviewBarItem6"
        SuperToolTip5.FixedTooltipWidth = True
        resources.ApplyResources(ToolTipTitleItem56, "ToolTipTitleItem5")
        ToolTipItem56.LeftIndent = 6
        resources.ApplyResources(ToolTipItem56, "ToolTipItem5")
        SuperToolTip5.Items.Add(ToolTipTitleItem56)
        SuperToolTip5.Items.Add(ToolTipItem56)
        SuperToolTip5.MaxWidth = 210
        Me.PrintPreviewBarItem6.SuperTip = SuperToolTip5
        '
        'PrintPreviewBarItem8
        '
        resources.ApplyResources(Me.PrintPreviewBarItem8, "PrintPreviewBarItem8")
        Me.PrintPreviewBarItem8.Command = DevExpress.XtraPrinting.PrintingSystemCommand.PrintDirect
        Me.PrintPreviewBarItem8.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem8.Enabled = False
        Me.PrintPreviewBarItem8.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_PrintDirect
        Me.PrintPreviewBarItem8.Id = 54
        Me.PrintPreviewBarItem8.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_PrintDirectLarge
        Me.PrintPreviewBarItem8.Name = "PrintPreviewBarItem8"
        SuperToolTip6.FixedTooltipWidth = True
        resources.ApplyResources(ToolTipTitleItem57, "ToolTipTitleItem6")
        ToolTipItem57.LeftIndent = 6
        resources.ApplyResources(ToolTipItem57, "ToolTipItem6")
        SuperToolTip6.Items.Add(ToolTipTitleItem57)
        SuperToolTip6.Items.Add(ToolTipItem57)
        SuperToolTip6.MaxWidth = 210
        Me.PrintPreviewBarItem8.SuperTip = SuperToolTip6
        '
        'PrintPreviewBarItem9
        '
        Me.PrintPreviewBarItem9.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        resources.ApplyResources(Me.PrintPreviewBarItem9, "PrintPreviewBarItem9")
        Me.PrintPreviewBarItem9.Command = DevExpress.XtraPrinting.PrintingSystemCommand.PageSetup
        Me.PrintPreviewBarItem9.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem9.Enabled = False
        Me.PrintPreviewBarItem9.Id = 55
        Me.PrintPreviewBarItem9.Name = "PrintPreviewBarItem9"
        SuperToolTip7.FixedTooltipWidth = True
        resources.ApplyResources(ToolTipTitleItem58, "ToolTipTitleItem7")
        ToolTipItem58.LeftIndent = 6
        resources.ApplyResources(ToolTipItem58, "ToolTipItem7")
        SuperToolTip7.Items.Add(ToolTipTitleItem58)
        SuperToolTip7.Items.Add(ToolTipItem58)
        SuperToolTip7.MaxWidth = 210
        Me.PrintPreviewBarItem9.SuperTip = SuperToolTip7
        '
        'PrintPreviewBarItem10
        '
        resources.ApplyResources(Me.PrintPreviewBarItem10, "PrintPreviewBarItem10")
        Me.PrintPreviewBarItem10.Command = DevExpress.XtraPrinting.PrintingSystemCommand.EditPageHF
        Me.PrintPreviewBarItem10.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem10.Enabled = False
        Me.PrintPreviewBarItem10.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_EditPageHF
        Me.PrintPreviewBarItem10.Id = 56
        Me.PrintPreviewBarItem10.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_EditPageHFLarge
        Me.PrintPreviewBarItem10.Name = "PrintPreviewBarItem10"
        SuperToolTip8.FixedTooltipWidth = True
        resources.ApplyResources(ToolTipTitleItem59, "ToolTipTitleItem8")
        ToolTipItem59.LeftIndent = 6
        resources.ApplyResources(ToolTipItem59, "ToolTipItem8")
        SuperToolTip8.Items.Add(ToolTipTitleItem59)
        SuperToolTip8.Items.Add(ToolTipItem59)
        SuperToolTip8.MaxWidth = 210
        Me.PrintPreviewBarItem10.SuperTip = SuperToolTip8
        '
        'PrintPreviewBarItem11
        '
        Me.PrintPreviewBarItem11.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        resources.ApplyResources(Me.PrintPreviewBarItem11, "PrintPreviewBarItem11")
        Me.PrintPreviewBarItem11.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Scale
        Me.PrintPreviewBarItem11.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem11.Enabled = False
        Me.PrintPreviewBarItem11.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_Scale
        Me.PrintPreviewBarItem11.Id = 57
        Me.PrintPreviewBarItem11.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ScaleLarge
        Me.PrintPreviewBarItem11.Name = "PrintPreviewBarItem11"
        SuperToolTip9.FixedTooltipWidth = True
        resources.ApplyResources(ToolTipTitleItem60, "ToolTipTitleItem9")
        ToolTipItem60.LeftIndent = 6
        resources.ApplyResources(ToolTipItem60, "ToolTipItem9")
        SuperToolTip9.Items.Add(ToolTipTitleItem60)
        SuperToolTip9.Items.Add(ToolTipItem60)
        SuperToolTip9.MaxWidth = 210
        Me.PrintPreviewBarItem11.SuperTip = SuperToolTip9
        '
        'PrintPreviewBarItem12
        '
        Me.PrintPreviewBarItem12.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        resources.ApplyResources(Me.PrintPreviewBarItem12, "PrintPreviewBarItem12")
        Me.PrintPreviewBarItem12.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Pointer
        Me.PrintPreviewBarItem12.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem12.Down = True
        Me.PrintPreviewBarItem12.Enabled = False
        Me.PrintPreviewBarItem12.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_Pointer
        Me.PrintPreviewBarItem12.GroupIndex = 1
        Me.PrintPreviewBarItem12.Id = 58
        Me.PrintPreviewBarItem12.Name = "PrintPreviewBarItem12"
        Me.PrintPreviewBarItem12.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        SuperToolTip10.FixedTooltipWidth = True
        resources.ApplyResources(ToolTipTitleItem61, "ToolTipTitleItem10")
        ToolTipItem61.LeftIndent = 6
        resources.ApplyResources(ToolTipItem61, "ToolTipItem10")
        SuperToolTip10.Items.Add(ToolTipTitleItem61)
        SuperToolTip10.Items.Add(ToolTipItem61)
        SuperToolTip10.MaxWidth = 210
        Me.PrintPreviewBarItem12.SuperTip = SuperToolTip10
        '
        'PrintPreviewBarItem13
        '
        Me.PrintPreviewBarItem13.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        resources.ApplyResources(Me.PrintPreviewBarItem13, "PrintPreviewBarItem13")
        Me.PrintPreviewBarItem13.Command = DevExpress.XtraPrinting.PrintingSystemCommand.HandTool
        Me.PrintPreviewBarItem13.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem13.Enabled = False
        Me.PrintPreviewBarItem13.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_HandTool
        Me.PrintPreviewBarItem13.GroupIndex = 1
        Me.PrintPreviewBarItem13.Id = 59
        Me.PrintPreviewBarItem13.Name = "PrintPreviewBarItem13"
        Me.PrintPreviewBarItem13.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        SuperToolTip11.FixedTooltipWidth = True
        resources.ApplyResources(ToolTipTitleItem62, "ToolTipTitleItem11")
        ToolTipItem62.LeftIndent = 6
        resources.ApplyResources(ToolTipItem62, "ToolTipItem11")
        SuperToolTip11.Items.Add(ToolTipTitleItem62)
        SuperToolTip11.Items.Add(ToolTipItem62)
        SuperToolTip11.MaxWidth = 210
        Me.PrintPreviewBarItem13.SuperTip = SuperToolTip11
        '
        'PrintPreviewBarItem14
        '
        Me.PrintPreviewBarItem14.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        resources.ApplyResources(Me.PrintPreviewBarItem14, "PrintPreviewBarItem14")
        Me.PrintPreviewBarItem14.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Magnifier
        Me.PrintPreviewBarItem14.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem14.Enabled = False
        Me.PrintPreviewBarItem14.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_Magnifier
        Me.PrintPreviewBarItem14.GroupIndex = 1
        Me.PrintPreviewBarItem14.Id = 60
        Me.PrintPreviewBarItem14.Name = "PrintPreviewBarItem14"
        Me.PrintPreviewBarItem14.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        SuperToolTip12.FixedTooltipWidth = True
        resources.ApplyResources(ToolTipTitleItem63, "ToolTipTitleItem12")
        ToolTipItem63.LeftIndent = 6
        resources.ApplyResources(ToolTipItem63, "ToolTipItem12")
        SuperToolTip12.Items.Add(ToolTipTitleItem63)
        SuperToolTip12.Items.Add(ToolTipItem63)
        SuperToolTip12.MaxWidth = 210
        Me.PrintPreviewBarItem14.SuperTip = SuperToolTip12
        '
        'PrintPreviewBarItem15
        '
        resources.ApplyResources(Me.PrintPreviewBarItem15, "PrintPreviewBarItem15")
        Me.PrintPreviewBarItem15.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ZoomOut
        Me.PrintPreviewBarItem15.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem15.Enabled = False
        Me.PrintPreviewBarItem15.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_ZoomOut
        Me.PrintPreviewBarItem15.Id = 61
        Me.PrintPreviewBarItem15.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ZoomOutLarge
        Me.PrintPreviewBarItem15.Name = "PrintPreviewBarItem15"
        SuperToolTip13.FixedTooltipWidth = True
        resources.ApplyResources(ToolTipTitleItem64, "ToolTipTitleItem13")
        ToolTipItem64.LeftIndent = 6
        resources.ApplyResources(ToolTipItem64, "ToolTipItem13")
        SuperToolTip13.Items.Add(ToolTipTitleItem64)
        SuperToolTip13.Items.Add(ToolTipItem64)
        SuperToolTip13.MaxWidth = 210
        Me.PrintPreviewBarItem15.SuperTip = SuperToolTip13
        '
        'PrintPreviewBarItem16
        '
        resources.ApplyResources(Me.PrintPreviewBarItem16, "PrintPreviewBarItem16")
        Me.PrintPreviewBarItem16.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ZoomIn
        Me.PrintPreviewBarItem16.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem16.Enabled = False
        Me.PrintPreviewBarItem16.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_ZoomIn
        Me.PrintPreviewBarItem16.Id = 62
        Me.PrintPreviewBarItem16.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ZoomInLarge
        Me.PrintPreviewBarItem16.Name = "PrintPreviewBarItem16"
        SuperToolTip14.FixedTooltipWidth = True
        resources.ApplyResources(ToolTipTitleItem65, "ToolTipTitleItem14")
        ToolTipItem65.LeftIndent = 6
        resources.ApplyResources(ToolTipItem65, "ToolTipItem14")
        SuperToolTip14.Items.Add(ToolTipTitleItem65)
        SuperToolTip14.Items.Add(ToolTipItem65)
        SuperToolTip14.MaxWidth = 210
        Me.PrintPreviewBarItem16.SuperTip = SuperToolTip14
        '
        'PrintPreviewBarItem17
        '
        Me.PrintPreviewBarItem17.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        resources.ApplyResources(Me.PrintPreviewBarItem17, "PrintPreviewBarItem17")
        Me.PrintPreviewBarItem17.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Zoom
        Me.PrintPreviewBarItem17.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem17.Enabled = False
        Me.PrintPreviewBarItem17.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_Zoom
        Me.PrintPreviewBarItem17.Id = 63
        Me.PrintPreviewBarItem17.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ZoomLarge
        Me.PrintPreviewBarItem17.Name = "PrintPreviewBarItem17"
        SuperToolTip15.FixedTooltipWidth = True
        resources.ApplyResources(ToolTipTitleItem66, "ToolTipTitleItem15")
        ToolTipItem66.LeftIndent = 6
        resources.ApplyResources(ToolTipItem66, "ToolTipItem15")
        SuperToolTip15.Items.Add(ToolTipTitleItem66)
        SuperToolTip15.Items.Add(ToolTipItem66)
        SuperToolTip15.MaxWidth = 210
        Me.PrintPreviewBarItem17.SuperTip = SuperToolTip15
        '
        'PrintPreviewBarItem18
        '
        resources.ApplyResources(Me.PrintPreviewBarItem18, "PrintPreviewBarItem18")
        Me.PrintPreviewBarItem18.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ShowFirstPage
        Me.PrintPreviewBarItem18.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem18.Enabled = False
        Me.PrintPreviewBarItem18.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_ShowFirstPage
        Me.PrintPreviewBarItem18.Id = 64
        Me.PrintPreviewBarItem18.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ShowFirstPageLarge
        Me.PrintPreviewBarItem18.Name = "PrintPreviewBarItem18"
        SuperToolTip16.FixedTooltipWidth = True
        resources.ApplyResources(ToolTipTitleItem67, "ToolTipTitleItem16")
        ToolTipItem67.LeftIndent = 6
        resources.ApplyResources(ToolTipItem67, "ToolTipItem16")
        SuperToolTip16.Items.Add(ToolTipTitleItem67)
        SuperToolTip16.Items.Add(ToolTipItem67)
        SuperToolTip16.MaxWidth = 210
        Me.PrintPreviewBarItem18.SuperTip = SuperToolTip16
        '
        'PrintPreviewBarItem19
        '
        resources.ApplyResources(Me.PrintPreviewBarItem19, "PrintPreviewBarItem19")
        Me.PrintPreviewBarItem19.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ShowPrevPage
        Me.PrintPreviewBarItem19.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem19.Enabled = False
        Me.PrintPreviewBarItem19.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_ShowPrevPage
        Me.PrintPreviewBarItem19.Id = 65
        Me.PrintPreviewBarItem19.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ShowPrevPageLarge
        Me.PrintPreviewBarItem19.Name = "PrintPreviewBarItem19"
        SuperToolTip17.FixedTooltipWidth = True
        resources.ApplyResources(ToolTipTitleItem68, "ToolTipTitleItem17")
        ToolTipItem68.LeftIndent = 6
        resources.ApplyResources(ToolTipItem68, "ToolTipItem17")
        SuperToolTip17.Items.Add(ToolTipTitleItem68)
        SuperToolTip17.Items.Add(ToolTipItem68)
        SuperToolTip17.MaxWidth = 210
        Me.PrintPreviewBarItem19.SuperTip = SuperToolTip17
        '
        'PrintPreviewBarItem20
        '
        resources.ApplyResources(Me.PrintPreviewBarItem20, "PrintPreviewBarItem20")
        Me.PrintPreviewBarItem20.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ShowNextPage
        Me.PrintPreviewBarItem20.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem20.Enabled = False
        Me.PrintPreviewBarItem20.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_ShowNextPage
        Me.PrintPreviewBarItem20.Id = 66
        Me.PrintPreviewBarItem20.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ShowNextPageLarge
        Me.PrintPreviewBarItem20.Name = "PrintPreviewBarItem20"
        SuperToolTip18.FixedTooltipWidth = True
        resources.ApplyResources(ToolTipTitleItem69, "ToolTipTitleItem18")
        ToolTipItem69.LeftIndent = 6
        resources.ApplyResources(ToolTipItem69, "ToolTipItem18")
        SuperToolTip18.Items.Add(ToolTipTitleItem69)
        SuperToolTip18.Items.Add(ToolTipItem69)
        SuperToolTip18.MaxWidth = 210
        Me.PrintPreviewBarItem20.SuperTip = SuperToolTip18
        '
        'PrintPreviewBarItem21
        '
        resources.ApplyResources(Me.PrintPreviewBarItem21, "PrintPreviewBarItem21")
        Me.PrintPreviewBarItem21.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ShowLastPage
        Me.PrintPreviewBarItem21.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem21.Enabled = False
        Me.PrintPreviewBarItem21.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_ShowLastPage
        Me.PrintPreviewBarItem21.Id = 67
        Me.PrintPreviewBarItem21.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ShowLastPageLarge
        Me.PrintPreviewBarItem21.Name = "PrintPreviewBarItem21"
        SuperToolTip19.FixedTooltipWidth = True
        resources.ApplyResources(ToolTipTitleItem70, "ToolTipTitleItem19")
        ToolTipItem70.LeftIndent = 6
        resources.ApplyResources(ToolTipItem70, "ToolTipItem19")
        SuperToolTip19.Items.Add(ToolTipTitleItem70)
        SuperToolTip19.Items.Add(ToolTipItem70)
        SuperToolTip19.MaxWidth = 210
        Me.PrintPreviewBarItem21.SuperTip = SuperToolTip19
        '
        'PrintPreviewBarItem22
        '
        Me.PrintPreviewBarItem22.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        resources.ApplyResources(Me.PrintPreviewBarItem22, "PrintPreviewBarItem22")
        Me.PrintPreviewBarItem22.Command = DevExpress.XtraPrinting.PrintingSystemCommand.MultiplePages
        Me.PrintPreviewBarItem22.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem22.Enabled = False
        Me.PrintPreviewBarItem22.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_MultiplePages
        Me.PrintPreviewBarItem22.Id = 68
        Me.PrintPreviewBarItem22.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_MultiplePagesLarge
        Me.PrintPreviewBarItem22.Name = "PrintPreviewBarItem22"
        SuperToolTip20.FixedTooltipWidth = True
        resources.ApplyResources(ToolTipTitleItem71, "ToolTipTitleItem20")
        ToolTipItem71.LeftIndent = 6
        resources.ApplyResources(ToolTipItem71, "ToolTipItem20")
        SuperToolTip20.Items.Add(ToolTipTitleItem71)
        SuperToolTip20.Items.Add(ToolTipItem71)
        SuperToolTip20.MaxWidth = 210
        Me.PrintPreviewBarItem22.SuperTip = SuperToolTip20
        '
        'PrintPreviewBarItem23
        '
        Me.PrintPreviewBarItem23.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        resources.ApplyResources(Me.PrintPreviewBarItem23, "PrintPreviewBarItem23")
        Me.PrintPreviewBarItem23.Command = DevExpress.XtraPrinting.PrintingSystemCommand.FillBackground
        Me.PrintPreviewBarItem23.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem23.Enabled = False
        Me.PrintPreviewBarItem23.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_FillBackground
        Me.PrintPreviewBarItem23.Id = 69
        Me.PrintPreviewBarItem23.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_FillBackgroundLarge
        Me.PrintPreviewBarItem23.Name = "PrintPreviewBarItem23"
        SuperToolTip21.FixedTooltipWidth = True
        resources.ApplyResources(ToolTipTitleItem72, "ToolTipTitleItem21")
        ToolTipItem72.LeftIndent = 6
        resources.ApplyResources(ToolTipItem72, "ToolTipItem21")
        SuperToolTip21.Items.Add(ToolTipTitleItem72)
        SuperToolTip21.Items.Add(ToolTipItem72)
        SuperToolTip21.MaxWidth = 210
        Me.PrintPreviewBarItem23.SuperTip = SuperToolTip21
        '
        'PrintPreviewBarItem24
        '
        resources.ApplyResources(Me.PrintPreviewBarItem24, "PrintPreviewBarItem24")
        Me.PrintPreviewBarItem24.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Watermark
        Me.PrintPreviewBarItem24.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem24.Enabled = False
        Me.PrintPreviewBarItem24.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_Watermark
        Me.PrintPreviewBarItem24.Id = 70
        Me.PrintPreviewBarItem24.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_WatermarkLarge
        Me.PrintPreviewBarItem24.Name = "PrintPreviewBarItem24"
        SuperToolTip22.FixedTooltipWidth = True
        resources.ApplyResources(ToolTipTitleItem73, "ToolTipTitleItem22")
        ToolTipItem73.LeftIndent = 6
        resources.ApplyResources(ToolTipItem73, "ToolTipItem22")
        SuperToolTip22.Items.Add(ToolTipTitleItem73)
        SuperToolTip22.Items.Add(ToolTipItem73)
        SuperToolTip22.MaxWidth = 210
        Me.PrintPreviewBarItem24.SuperTip = SuperToolTip22
        '
        'PrintPreviewBarItem25
        '
        Me.PrintPreviewBarItem25.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        resources.ApplyResources(Me.PrintPreviewBarItem25, "PrintPreviewBarItem25")
        Me.PrintPreviewBarItem25.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportFile
        Me.PrintPreviewBarItem25.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem25.Enabled = False
        Me.PrintPreviewBarItem25.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_ExportFile
        Me.PrintPreviewBarItem25.Id = 71
        Me.PrintPreviewBarItem25.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ExportFileLarge
        Me.PrintPreviewBarItem25.Name = "PrintPreviewBarItem25"
        SuperToolTip23.FixedTooltipWidth = True
        resources.ApplyResources(ToolTipTitleItem74, "ToolTipTitleItem23")
        ToolTipItem74.LeftIndent = 6
        resources.ApplyResources(ToolTipItem74, "ToolTipItem23")
        SuperToolTip23.Items.Add(ToolTipTitleItem74)
        SuperToolTip23.Items.Add(ToolTipItem74)
        SuperToolTip23.MaxWidth = 210
        Me.PrintPreviewBarItem25.SuperTip = SuperToolTip23
        '
        'PrintPreviewBarItem26
        '
        Me.PrintPreviewBarItem26.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        resources.ApplyResources(Me.PrintPreviewBarItem26, "PrintPreviewBarItem26")
        Me.PrintPreviewBarItem26.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendFile
        Me.PrintPreviewBarItem26.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem26.Enabled = False
        Me.PrintPreviewBarItem26.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_SendFile
        Me.PrintPreviewBarItem26.Id = 72
        Me.PrintPreviewBarItem26.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_SendFileLarge
        Me.PrintPreviewBarItem26.Name = "PrintPreviewBarItem26"
        SuperToolTip24.FixedTooltipWidth = True
        resources.ApplyResources(ToolTipTitleItem75, "ToolTipTitleItem24")
        ToolTipItem75.LeftIndent = 6
        resources.ApplyResources(ToolTipItem75, "ToolTipItem24")
        SuperToolTip24.Items.Add(ToolTipTitleItem75)
        SuperToolTip24.Items.Add(ToolTipItem75)
        SuperToolTip24.MaxWidth = 210
        Me.PrintPreviewBarItem26.SuperTip = SuperToolTip24
        '
        'PrintPreviewBarItem27
        '
        resources.ApplyResources(Me.PrintPreviewBarItem27, "PrintPreviewBarItem27")
        Me.PrintPreviewBarItem27.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ClosePreview
        Me.PrintPreviewBarItem27.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem27.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_ClosePreview
        Me.PrintPreviewBarItem27.Id = 73
        Me.PrintPreviewBarItem27.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ClosePreviewLarge
        Me.PrintPreviewBarItem27.Name = "PrintPreviewBarItem27"
        SuperToolTip25.FixedTooltipWidth = True
        resources.ApplyResources(ToolTipTitleItem76, "ToolTipTitleItem25")
        ToolTipItem76.LeftIndent = 6
        resources.ApplyResources(ToolTipItem76, "ToolTipItem25")
        SuperToolTip25.Items.Add(ToolTipTitleItem76)
        SuperToolTip25.Items.Add(ToolTipItem76)
        SuperToolTip25.MaxWidth = 210
        Me.PrintPreviewBarItem27.SuperTip = SuperToolTip25
        '
        'PrintPreviewBarItem28
        '
        Me.PrintPreviewBarItem28.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        resources.ApplyResources(Me.PrintPreviewBarItem28, "PrintPreviewBarItem28")
        Me.PrintPreviewBarItem28.Command = DevExpress.XtraPrinting.PrintingSystemCommand.PageOrientation
        Me.PrintPreviewBarItem28.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem28.Enabled = False
        Me.PrintPreviewBarItem28.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_PageOrientation
        Me.PrintPreviewBarItem28.Id = 74
        Me.PrintPreviewBarItem28.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_PageOrientationLarge
        Me.PrintPreviewBarItem28.Name = "PrintPreviewBarItem28"
        SuperToolTip26.FixedTooltipWidth = True
        resources.ApplyResources(ToolTipTitleItem77, "ToolTipTitleItem26")
        ToolTipItem77.LeftIndent = 6
        resources.ApplyResources(ToolTipItem77, "ToolTipItem26")
        SuperToolTip26.Items.Add(ToolTipTitleItem77)
        SuperToolTip26.Items.Add(ToolTipItem77)
        SuperToolTip26.MaxWidth = 210
        Me.PrintPreviewBarItem28.SuperTip = SuperToolTip26
        '
        'PrintPreviewBarItem29
        '
        Me.PrintPreviewBarItem29.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        resources.ApplyResources(Me.PrintPreviewBarItem29, "PrintPreviewBarItem29")
        Me.PrintPreviewBarItem29.Command = DevExpress.XtraPrinting.PrintingSystemCommand.PaperSize
        Me.PrintPreviewBarItem29.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem29.Enabled = False
        Me.PrintPreviewBarItem29.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_PaperSize
        Me.PrintPreviewBarItem29.Id = 75
        Me.PrintPreviewBarItem29.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_PaperSizeLarge
        Me.PrintPreviewBarItem29.Name = "PrintPreviewBarItem29"
        SuperToolTip27.FixedTooltipWidth = True
        resources.ApplyResources(ToolTipTitleItem78, "ToolTipTitleItem27")
        ToolTipItem78.LeftIndent = 6
        resources.ApplyResources(ToolTipItem78, "ToolTipItem27")
        SuperToolTip27.Items.Add(ToolTipTitleItem78)
        SuperToolTip27.Items.Add(ToolTipItem78)
        SuperToolTip27.MaxWidth = 210
        Me.PrintPreviewBarItem29.SuperTip = SuperToolTip27
        '
        'PrintPreviewBarItem30
        '
        Me.PrintPreviewBarItem30.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        resources.ApplyResources(Me.PrintPreviewBarItem30, "PrintPreviewBarItem30")
        Me.PrintPreviewBarItem30.Command = DevExpress.XtraPrinting.PrintingSystemCommand.PageMargins
        Me.PrintPreviewBarItem30.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem30.Enabled = False
        Me.PrintPreviewBarItem30.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_PageMargins
        Me.PrintPreviewBarItem30.Id = 76
        Me.PrintPreviewBarItem30.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_PageMarginsLarge
        Me.PrintPreviewBarItem30.Name = "PrintPreviewBarItem30"
        SuperToolTip28.FixedTooltipWidth = True
        resources.ApplyResources(ToolTipTitleItem79, "ToolTipTitleItem28")
        ToolTipItem79.LeftIndent = 6
        resources.ApplyResources(ToolTipItem79, "ToolTipItem28")
        SuperToolTip28.Items.Add(ToolTipTitleItem79)
        SuperToolTip28.Items.Add(ToolTipItem79)
        SuperToolTip28.MaxWidth = 210
        Me.PrintPreviewBarItem30.SuperTip = SuperToolTip28
        '
        'PrintPreviewBarItem31
        '
        resources.ApplyResources(Me.PrintPreviewBarItem31, "PrintPreviewBarItem31")
        Me.PrintPreviewBarItem31.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendPdf
        Me.PrintPreviewBarItem31.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem31.Enabled = False
        Me.PrintPreviewBarItem31.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_SendPdf
        Me.PrintPreviewBarItem31.Id = 77
        Me.PrintPreviewBarItem31.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_SendPdfLarge
        Me.PrintPreviewBarItem31.Name = "PrintPreviewBarItem31"
        SuperToolTip29.FixedTooltipWidth = True
        resources.ApplyResources(ToolTipTitleItem80, "ToolTipTitleItem29")
        ToolTipItem80.LeftIndent = 6
        resources.ApplyResources(ToolTipItem80, "ToolTipItem29")
        SuperToolTip29.Items.Add(ToolTipTitleItem80)
        SuperToolTip29.Items.Add(ToolTipItem80)
        SuperToolTip29.MaxWidth = 210
        Me.PrintPreviewBarItem31.SuperTip = SuperToolTip29
        '
        'PrintPreviewBarItem32
        '
        resources.ApplyResources(Me.PrintPreviewBarItem32, "PrintPreviewBarItem32")
        Me.PrintPreviewBarItem32.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendTxt
        Me.PrintPreviewBarItem32.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem32.Enabled = False
        Me.PrintPreviewBarItem32.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_SendTxt
        Me.PrintPreviewBarItem32.Id = 78
        Me.PrintPreviewBarItem32.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_SendTxtLarge
        Me.PrintPreviewBarItem32.Name = "PrintPreviewBarItem32"
        SuperToolTip30.FixedTooltipWidth = True
        resources.ApplyResources(ToolTipTitleItem81, "ToolTipTitleItem30")
        ToolTipItem81.LeftIndent = 6
        resources.ApplyResources(ToolTipItem81, "ToolTipItem30")
        SuperToolTip30.Items.Add(ToolTipTitleItem81)
        SuperToolTip30.Items.Add(ToolTipItem81)
        SuperToolTip30.MaxWidth = 210
        Me.PrintPreviewBarItem32.SuperTip = SuperToolTip30
        '
        'PrintPreviewBarItem33
        '
        resources.ApplyResources(Me.PrintPreviewBarItem33, "PrintPreviewBarItem33")
        Me.PrintPreviewBarItem33.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendCsv
        Me.PrintPreviewBarItem33.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem33.Enabled = False
        Me.PrintPreviewBarItem33.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_SendCsv
        Me.PrintPreviewBarItem33.Id = 79
        Me.PrintPreviewBarItem33.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_SendCsvLarge
        Me.PrintPreviewBarItem33.Name = "PrintPreviewBarItem33"
        SuperToolTip31.FixedTooltipWidth = True
        resources.ApplyResources(ToolTipTitleItem82, "ToolTipTitleItem31")
        ToolTipItem82.LeftIndent = 6
        resources.ApplyResources(ToolTipItem82, "ToolTipItem31")
        SuperToolTip31.Items.Add(ToolTipTitleItem82)
        SuperToolTip31.Items.Add(ToolTipItem82)
        SuperToolTip31.MaxWidth = 210
        Me.PrintPreviewBarItem33.SuperTip = SuperToolTip31
        '
        'PrintPreviewBarItem34
        '
        resources.ApplyResources(Me.PrintPreviewBarItem34, "PrintPreviewBarItem34")
        Me.PrintPreviewBarItem34.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendMht
        Me.PrintPreviewBarItem34.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem34.Enabled = False
        Me.PrintPreviewBarItem34.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_SendMht
        Me.PrintPreviewBarItem34.Id = 80
        Me.PrintPreviewBarItem34.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_SendMhtLarge
        Me.PrintPreviewBarItem34.Name = "PrintPreviewBarItem34"
        SuperToolTip32.FixedTooltipWidth = True
        resources.ApplyResources(ToolTipTitleItem83, "ToolTipTitleItem32")
        ToolTipItem83.LeftIndent = 6
        resources.ApplyResources(ToolTipItem83, "ToolTipItem32")
        SuperToolTip32.Items.Add(ToolTipTitleItem83)
        SuperToolTip32.Items.Add(ToolTipItem83)
        SuperToolTip32.MaxWidth = 210
        Me.PrintPreviewBarItem34.SuperTip = SuperToolTip32
        '
        'PrintPreviewBarItem35
        '
        resources.ApplyResources(Me.PrintPreviewBarItem35, "PrintPreviewBarItem35")
        Me.PrintPreviewBarItem35.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendXls
        Me.PrintPreviewBarItem35.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem35.Enabled = False
        Me.PrintPreviewBarItem35.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_SendXls
        Me.PrintPreviewBarItem35.Id = 81
        Me.PrintPreviewBarItem35.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_SendXlsLarge
        Me.PrintPreviewBarItem35.Name = "PrintPreviewBarItem35"
        SuperToolTip33.FixedTooltipWidth = True
        resources.ApplyResources(ToolTipTitleItem84, "ToolTipTitleItem33")
        ToolTipItem84.LeftIndent = 6
        resources.ApplyResources(ToolTipItem84, "ToolTipItem33")
        SuperToolTip33.Items.Add(ToolTipTitleItem84)
        SuperToolTip33.Items.Add(ToolTipItem84)
        SuperToolTip33.MaxWidth = 210
        Me.PrintPreviewBarItem35.SuperTip = SuperToolTip33
        '
        'PrintPreviewBarItem36
        '
        resources.ApplyResources(Me.PrintPreviewBarItem36, "PrintPreviewBarItem36")
        Me.PrintPreviewBarItem36.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendRtf
        Me.PrintPreviewBarItem36.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem36.Enabled = False
        Me.PrintPreviewBarItem36.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_SendRtf
        Me.PrintPreviewBarItem36.Id = 82
        Me.PrintPreviewBarItem36.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_SendRtfLarge
        Me.PrintPreviewBarItem36.Name = "PrintPreviewBarItem36"
        SuperToolTip34.FixedTooltipWidth = True
        resources.ApplyResources(ToolTipTitleItem85, "ToolTipTitleItem34")
        ToolTipItem85.LeftIndent = 6
        resources.ApplyResources(ToolTipItem85, "ToolTipItem34")
        SuperToolTip34.Items.Add(ToolTipTitleItem85)
        SuperToolTip34.Items.Add(ToolTipItem85)
        SuperToolTip34.MaxWidth = 210
        Me.PrintPreviewBarItem36.SuperTip = SuperToolTip34
        '
        'PrintPreviewBarItem37
        '
        resources.ApplyResources(Me.PrintPreviewBarItem37, "PrintPreviewBarItem37")
        Me.PrintPreviewBarItem37.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendGraphic
        Me.PrintPreviewBarItem37.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem37.Enabled = False
        Me.PrintPreviewBarItem37.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_SendGraphic
        Me.PrintPreviewBarItem37.Id = 83
        Me.PrintPreviewBarItem37.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_SendGraphicLarge
        Me.PrintPreviewBarItem37.Name = "PrintPreviewBarItem37"
        SuperToolTip35.FixedTooltipWidth = True
        resources.ApplyResources(ToolTipTitleItem86, "ToolTipTitleItem35")
        ToolTipItem86.LeftIndent = 6
        resources.ApplyResources(ToolTipItem86, "ToolTipItem35")
        SuperToolTip35.Items.Add(ToolTipTitleItem86)
        SuperToolTip35.Items.Add(ToolTipItem86)
        SuperToolTip35.MaxWidth = 210
        Me.PrintPreviewBarItem37.SuperTip = SuperToolTip35
        '
        'PrintPreviewBarItem38
        '
        resources.ApplyResources(Me.PrintPreviewBarItem38, "PrintPreviewBarItem38")
        Me.PrintPreviewBarItem38.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportPdf
        Me.PrintPreviewBarItem38.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem38.Enabled = False
        Me.PrintPreviewBarItem38.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_ExportPdf
        Me.PrintPreviewBarItem38.Id = 84
        Me.PrintPreviewBarItem38.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ExportPdfLarge
        Me.PrintPreviewBarItem38.Name = "PrintPreviewBarItem38"
        SuperToolTip36.FixedTooltipWidth = True
        resources.ApplyResources(ToolTipTitleItem87, "ToolTipTitleItem36")
        ToolTipItem87.LeftIndent = 6
        resources.ApplyResources(ToolTipItem87, "ToolTipItem36")
        SuperToolTip36.Items.Add(ToolTipTitleItem87)
        SuperToolTip36.Items.Add(ToolTipItem87)
        SuperToolTip36.MaxWidth = 210
        Me.PrintPreviewBarItem38.SuperTip = SuperToolTip36
        '
        'PrintPreviewBarItem39
        '
        resources.ApplyResources(Me.PrintPreviewBarItem39, "PrintPreviewBarItem39")
        Me.PrintPreviewBarItem39.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportHtm
        Me.PrintPreviewBarItem39.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem39.Enabled = False
        Me.PrintPreviewBarItem39.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_ExportHtm
        Me.PrintPreviewBarItem39.Id = 85
        Me.PrintPreviewBarItem39.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ExportHtmLarge
        Me.PrintPreviewBarItem39.Name = "PrintPreviewBarItem39"
        SuperToolTip37.FixedTooltipWidth = True
        resources.ApplyResources(ToolTipTitleItem88, "ToolTipTitleItem37")
        ToolTipItem88.LeftIndent = 6
        resources.ApplyResources(ToolTipItem88, "ToolTipItem37")
        SuperToolTip37.Items.Add(ToolTipTitleItem88)
        SuperToolTip37.Items.Add(ToolTipItem88)
        SuperToolTip37.MaxWidth = 210
        Me.PrintPreviewBarItem39.SuperTip = SuperToolTip37
        '
        'PrintPreviewBarItem40
        '
        resources.ApplyResources(Me.PrintPreviewBarItem40, "PrintPreviewBarItem40")
        Me.PrintPreviewBarItem40.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportTxt
        Me.PrintPreviewBarItem40.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem40.Enabled = False
        Me.PrintPreviewBarItem40.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_ExportTxt
        Me.PrintPreviewBarItem40.Id = 86
        Me.PrintPreviewBarItem40.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ExportTxtLarge
        Me.PrintPreviewBarItem40.Name = "PrintPreviewBarItem40"
        SuperToolTip38.FixedTooltipWidth = True
        resources.ApplyResources(ToolTipTitleItem89, "ToolTipTitleItem38")
        ToolTipItem89.LeftIndent = 6
        resources.ApplyResources(ToolTipItem89, "ToolTipItem38")
        SuperToolTip38.Items.Add(ToolTipTitleItem89)
        SuperToolTip38.Items.Add(ToolTipItem89)
        SuperToolTip38.MaxWidth = 210
        Me.PrintPreviewBarItem40.SuperTip = SuperToolTip38
        '
        'PrintPreviewBarItem41
        '
        resources.ApplyResources(Me.PrintPreviewBarItem41, "PrintPreviewBarItem41")
        Me.PrintPreviewBarItem41.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportCsv
        Me.PrintPreviewBarItem41.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem41.Enabled = False
        Me.PrintPreviewBarItem41.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_ExportCsv
        Me.PrintPreviewBarItem41.Id = 87
        Me.PrintPreviewBarItem41.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ExportCsvLarge
        Me.PrintPreviewBarItem41.Name = "PrintPreviewBarItem41"
        SuperToolTip39.FixedTooltipWidth = True
        resources.ApplyResources(ToolTipTitleItem90, "ToolTipTitleItem39")
        ToolTipItem90.LeftIndent = 6
        resources.ApplyResources(ToolTipItem90, "ToolTipItem39")
        SuperToolTip39.Items.Add(ToolTipTitleItem90)
        SuperToolTip39.Items.Add(ToolTipItem90)
        SuperToolTip39.MaxWidth = 210
        Me.PrintPreviewBarItem41.SuperTip = SuperToolTip39
        '
        'PrintPreviewBarItem42
        '
        resources.ApplyResources(Me.PrintPreviewBarItem42, "PrintPreviewBarItem42")
        Me.PrintPreviewBarItem42.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportMht
        Me.PrintPreviewBarItem42.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem42.Enabled = False
        Me.PrintPreviewBarItem42.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_ExportMht
        Me.PrintPreviewBarItem42.Id = 88
        Me.PrintPreviewBarItem42.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ExportMhtLarge
        Me.PrintPreviewBarItem42.Name = "PrintPreviewBarItem42"
        SuperToolTip40.FixedTooltipWidth = True
        resources.ApplyResources(ToolTipTitleItem91, "ToolTipTitleItem40")
        ToolTipItem91.LeftIndent = 6
        resources.ApplyResources(ToolTipItem91, "ToolTipItem40")
        SuperToolTip40.Items.Add(ToolTipTitleItem91)
        SuperToolTip40.Items.Add(ToolTipItem91)
        SuperToolTip40.MaxWidth = 210
        Me.PrintPreviewBarItem42.SuperTip = SuperToolTip40
        '
        'PrintPreviewBarItem43
        '
        resources.ApplyResources(Me.PrintPreviewBarItem43, "PrintPreviewBarItem43")
        Me.PrintPreviewBarItem43.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportXls
        Me.PrintPreviewBarItem43.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem43.Enabled = False
        Me.PrintPreviewBarItem43.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_ExportXls
        Me.PrintPreviewBarItem43.Id = 89
        Me.PrintPreviewBarItem43.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ExportXlsLarge
        Me.PrintPreviewBarItem43.Name = "PrintPreviewBarItem43"
        SuperToolTip41.FixedTooltipWidth = True
        resources.ApplyResources(ToolTipTitleItem92, "ToolTipTitleItem41")
        ToolTipItem92.LeftIndent = 6
        resources.ApplyResources(ToolTipItem92, "ToolTipItem41")
        SuperToolTip41.Items.Add(ToolTipTitleItem92)
        SuperToolTip41.Items.Add(ToolTipItem92)
        SuperToolTip41.MaxWidth = 210
        Me.PrintPreviewBarItem43.SuperTip = SuperToolTip41
        '
        'PrintPreviewBarItem44
        '
        resources.ApplyResources(Me.PrintPreviewBarItem44, "PrintPreviewBarItem44")
        Me.PrintPreviewBarItem44.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportRtf
        Me.PrintPreviewBarItem44.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem44.Enabled = False
        Me.PrintPreviewBarItem44.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_ExportRtf
        Me.PrintPreviewBarItem44.Id = 90
        Me.PrintPreviewBarItem44.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ExportRtfLarge
        Me.PrintPreviewBarItem44.Name = "PrintPreviewBarItem44"
        SuperToolTip42.FixedTooltipWidth = True
        resources.ApplyResources(ToolTipTitleItem93, "ToolTipTitleItem42")
        ToolTipItem93.LeftIndent = 6
        resources.ApplyResources(ToolTipItem93, "ToolTipItem42")
        SuperToolTip42.Items.Add(ToolTipTitleItem93)
        SuperToolTip42.Items.Add(ToolTipItem93)
        SuperToolTip42.MaxWidth = 210
        Me.PrintPreviewBarItem44.SuperTip = SuperToolTip42
        '
        'PrintPreviewBarItem45
        '
        resources.ApplyResources(Me.PrintPreviewBarItem45, "PrintPreviewBarItem45")
        Me.PrintPreviewBarItem45.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportGraphic
        Me.PrintPreviewBarItem45.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem45.Enabled = False
        Me.PrintPreviewBarItem45.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_ExportGraphic
        Me.PrintPreviewBarItem45.Id = 91
        Me.PrintPreviewBarItem45.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ExportGraphicLarge
        Me.PrintPreviewBarItem45.Name = "PrintPreviewBarItem45"
        SuperToolTip43.FixedTooltipWidth = True
        resources.ApplyResources(ToolTipTitleItem94, "ToolTipTitleItem43")
        ToolTipItem94.LeftIndent = 6
        resources.ApplyResources(ToolTipItem94, "ToolTipItem43")
        SuperToolTip43.Items.Add(ToolTipTitleItem94)
        SuperToolTip43.Items.Add(ToolTipItem94)
        SuperToolTip43.MaxWidth = 210
        Me.PrintPreviewBarItem45.SuperTip = SuperToolTip43
        '
        'PrintPreviewBarItem46
        '
        resources.ApplyResources(Me.PrintPreviewBarItem46, "PrintPreviewBarItem46")
        Me.PrintPreviewBarItem46.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Open
        Me.PrintPreviewBarItem46.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem46.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_Open
        Me.PrintPreviewBarItem46.Id = 92
        Me.PrintPreviewBarItem46.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_OpenLarge
        Me.PrintPreviewBarItem46.Name = "PrintPreviewBarItem46"
        SuperToolTip44.FixedTooltipWidth = True
        resources.ApplyResources(ToolTipTitleItem95, "ToolTipTitleItem44")
        ToolTipItem95.LeftIndent = 6
        resources.ApplyResources(ToolTipItem95, "ToolTipItem44")
        SuperToolTip44.Items.Add(ToolTipTitleItem95)
        SuperToolTip44.Items.Add(ToolTipItem95)
        SuperToolTip44.MaxWidth = 210
        Me.PrintPreviewBarItem46.SuperTip = SuperToolTip44
        '
        'PrintPreviewBarItem47
        '
        resources.ApplyResources(Me.PrintPreviewBarItem47, "PrintPreviewBarItem47")
        Me.PrintPreviewBarItem47.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Save
        Me.PrintPreviewBarItem47.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem47.Enabled = False
        Me.PrintPreviewBarItem47.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_Save
        Me.PrintPreviewBarItem47.Id = 93
        Me.PrintPreviewBarItem47.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_SaveLarge
        Me.PrintPreviewBarItem47.Name = "PrintPreviewBarItem47"
        SuperToolTip45.FixedTooltipWidth = True
        resources.ApplyResources(ToolTipTitleItem96, "ToolTipTitleItem45")
        ToolTipItem96.LeftIndent = 6
        resources.ApplyResources(ToolTipItem96, "ToolTipItem45")
        SuperToolTip45.Items.Add(ToolTipTitleItem96)
        SuperToolTip45.Items.Add(ToolTipItem96)
        SuperToolTip45.MaxWidth = 210
        Me.PrintPreviewBarItem47.SuperTip = SuperToolTip45
        '
        'PrintPreviewRibbonPage1
        '
        Me.PrintPreviewRibbonPage1.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewRibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.PrintPreviewRibbonPageGroup2, Me.PrintPreviewRibbonPageGroup3, Me.PrintPreviewRibbonPageGroup4, Me.PrintPreviewRibbonPageGroup5, Me.PrintPreviewRibbonPageGroup6, Me.PrintPreviewRibbonPageGroup7})
        Me.PrintPreviewRibbonPage1.Name = "PrintPreviewRibbonPage1"
        resources.ApplyResources(Me.PrintPreviewRibbonPage1, "PrintPreviewRibbonPage1")
        '
        'PrintPreviewRibbonPageGroup2
        '
        Me.PrintPreviewRibbonPageGroup2.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewRibbonPageGroup2.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_PrintDirect
        Me.PrintPreviewRibbonPageGroup2.ItemLinks.Add(Me.PrintPreviewBarItem6)
        Me.PrintPreviewRibbonPageGroup2.ItemLinks.Add(Me.PrintPreviewBarItem5)
        Me.PrintPreviewRibbonPageGroup2.Kind = DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroupKind.Print
        Me.PrintPreviewRibbonPageGroup2.Name = "PrintPreviewRibbonPageGroup2"
        Me.PrintPreviewRibbonPageGroup2.ShowCaptionButton = False
        resources.ApplyResources(Me.PrintPreviewRibbonPageGroup2, "PrintPreviewRibbonPageGroup2")
        '
        'PrintPreviewRibbonPageGroup3
        '
        Me.PrintPreviewRibbonPageGroup3.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewRibbonPageGroup3.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_PageMargins
        Me.PrintPreviewRibbonPageGroup3.ItemLinks.Add(Me.PrintPreviewBarItem30)
        Me.PrintPreviewRibbonPageGroup3.ItemLinks.Add(Me.PrintPreviewBarItem28)
        Me.PrintPreviewRibbonPageGroup3.ItemLinks.Add(Me.PrintPreviewBarItem29)
        Me.PrintPreviewRibbonPageGroup3.Kind = DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroupKind.PageSetup
        Me.PrintPreviewRibbonPageGroup3.Name = "PrintPreviewRibbonPageGroup3"
        SuperToolTip46.FixedTooltipWidth = True
        resources.ApplyResources(ToolTipTitleItem97, "ToolTipTitleItem46")
        ToolTipItem97.Appearance.Image = PrintRibbonControllerResources.RibbonPrintPreview_PageSetupDialog
        ToolTipItem97.Appearance.Options.UseImage = True
        ToolTipItem97.Image = PrintRibbonControllerResources.RibbonPrintPreview_PageSetupDialog
        ToolTipItem97.LeftIndent = 6
        resources.ApplyResources(ToolTipItem97, "ToolTipItem46")
        SuperToolTip46.Items.Add(ToolTipTitleItem97)
        SuperToolTip46.Items.Add(ToolTipItem97)
        SuperToolTip46.MaxWidth = 318
        Me.PrintPreviewRibbonPageGroup3.SuperTip = SuperToolTip46
        resources.ApplyResources(Me.PrintPreviewRibbonPageGroup3, "PrintPreviewRibbonPageGroup3")
        '
        'PrintPreviewRibbonPageGroup4
        '
        Me.PrintPreviewRibbonPageGroup4.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewRibbonPageGroup4.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_Find
        Me.PrintPreviewRibbonPageGroup4.ItemLinks.Add(Me.PrintPreviewBarItem4)
        Me.PrintPreviewRibbonPageGroup4.ItemLinks.Add(Me.PrintPreviewBarItem18, True)
        Me.PrintPreviewRibbonPageGroup4.ItemLinks.Add(Me.PrintPreviewBarItem19)
        Me.PrintPreviewRibbonPageGroup4.ItemLinks.Add(Me.PrintPreviewBarItem20)
        Me.PrintPreviewRibbonPageGroup4.ItemLinks.Add(Me.PrintPreviewBarItem21)
        Me.PrintPreviewRibbonPageGroup4.Kind = DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroupKind.Navigation
        Me.PrintPreviewRibbonPageGroup4.Name = "PrintPreviewRibbonPageGroup4"
        Me.PrintPreviewRibbonPageGroup4.ShowCaptionButton = False
        resources.ApplyResources(Me.PrintPreviewRibbonPageGroup4, "PrintPreviewRibbonPageGroup4")
        '
        'PrintPreviewRibbonPageGroup5
        '
        Me.PrintPreviewRibbonPageGroup5.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewRibbonPageGroup5.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_Zoom
        Me.PrintPreviewRibbonPageGroup5.ItemLinks.Add(Me.PrintPreviewBarItem12)
        Me.PrintPreviewRibbonPageGroup5.ItemLinks.Add(Me.PrintPreviewBarItem13)
        Me.PrintPreviewRibbonPageGroup5.ItemLinks.Add(Me.PrintPreviewBarItem14)
        Me.PrintPreviewRibbonPageGroup5.ItemLinks.Add(Me.PrintPreviewBarItem22)
        Me.PrintPreviewRibbonPageGroup5.ItemLinks.Add(Me.PrintPreviewBarItem15)
        Me.PrintPreviewRibbonPageGroup5.ItemLinks.Add(Me.PrintPreviewBarItem17)
        Me.PrintPreviewRibbonPageGroup5.ItemLinks.Add(Me.PrintPreviewBarItem16)
        Me.PrintPreviewRibbonPageGroup5.Kind = DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroupKind.Zoom
        Me.PrintPreviewRibbonPageGroup5.Name = "PrintPreviewRibbonPageGroup5"
        Me.PrintPreviewRibbonPageGroup5.ShowCaptionButton = False
        resources.ApplyResources(Me.PrintPreviewRibbonPageGroup5, "PrintPreviewRibbonPageGroup5")
        '
        'PrintPreviewRibbonPageGroup6
        '
        Me.PrintPreviewRibbonPageGroup6.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewRibbonPageGroup6.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_Watermark
        Me.PrintPreviewRibbonPageGroup6.ItemLinks.Add(Me.PrintPreviewBarItem23)
        Me.PrintPreviewRibbonPageGroup6.ItemLinks.Add(Me.PrintPreviewBarItem24)
        Me.PrintPreviewRibbonPageGroup6.Kind = DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroupKind.Background
        Me.PrintPreviewRibbonPageGroup6.Name = "PrintPreviewRibbonPageGroup6"
        Me.PrintPreviewRibbonPageGroup6.ShowCaptionButton = False
        resources.ApplyResources(Me.PrintPreviewRibbonPageGroup6, "PrintPreviewRibbonPageGroup6")
        '
        'PrintPreviewRibbonPageGroup7
        '
        Me.PrintPreviewRibbonPageGroup7.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewRibbonPageGroup7.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_ExportFile
        Me.PrintPreviewRibbonPageGroup7.ItemLinks.Add(Me.PrintPreviewBarItem25)
        Me.PrintPreviewRibbonPageGroup7.ItemLinks.Add(Me.PrintPreviewBarItem26)
        Me.PrintPreviewRibbonPageGroup7.ItemLinks.Add(Me.PrintPreviewBarItem27, True)
        Me.PrintPreviewRibbonPageGroup7.Kind = DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroupKind.Export
        Me.PrintPreviewRibbonPageGroup7.Name = "PrintPreviewRibbonPageGroup7"
        Me.PrintPreviewRibbonPageGroup7.ShowCaptionButton = False
        resources.ApplyResources(Me.PrintPreviewRibbonPageGroup7, "PrintPreviewRibbonPageGroup7")
        '
        'RepositoryItemZoomTrackBar1
        '
        Me.RepositoryItemZoomTrackBar1.AllowFocused = False
        Me.RepositoryItemZoomTrackBar1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RepositoryItemZoomTrackBar1.Maximum = 180
        Me.RepositoryItemZoomTrackBar1.Name = "RepositoryItemZoomTrackBar1"
        Me.RepositoryItemZoomTrackBar1.ScrollThumbStyle = DevExpress.XtraEditors.Repository.ScrollThumbStyle.ArrowDownRight
        Me.RepositoryItemZoomTrackBar1.UseParentBackground = True
        '
        'ClientPanel
        '
        Me.ClientPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ClientPanel.Controls.Add(Me.PrintControl1)
        resources.ApplyResources(Me.ClientPanel, "ClientPanel")
        Me.ClientPanel.Name = "ClientPanel"
        '
        'PrintPreviewBarItem7
        '
        resources.ApplyResources(Me.PrintPreviewBarItem7, "PrintPreviewBarItem7")
        Me.PrintPreviewBarItem7.Command = DevExpress.XtraPrinting.PrintingSystemCommand.EditPageHF
        Me.PrintPreviewBarItem7.Enabled = False
        Me.PrintPreviewBarItem7.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_EditPageHF
        Me.PrintPreviewBarItem7.Id = 6
        Me.PrintPreviewBarItem7.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_EditPageHFLarge
        Me.PrintPreviewBarItem7.Name = "PrintPreviewBarItem7"
        SuperToolTip47.FixedTooltipWidth = True
        resources.ApplyResources(ToolTipTitleItem98, "ToolTipTitleItem47")
        ToolTipItem98.LeftIndent = 6
        resources.ApplyResources(ToolTipItem98, "ToolTipItem47")
        SuperToolTip47.Items.Add(ToolTipTitleItem98)
        SuperToolTip47.Items.Add(ToolTipItem98)
        SuperToolTip47.MaxWidth = 210
        Me.PrintPreviewBarItem7.SuperTip = SuperToolTip47
        '
        'PrintPreviewBarItem1
        '
        Me.PrintPreviewBarItem1.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        resources.ApplyResources(Me.PrintPreviewBarItem1, "PrintPreviewBarItem1")
        Me.PrintPreviewBarItem1.Command = DevExpress.XtraPrinting.PrintingSystemCommand.DocumentMap
        Me.PrintPreviewBarItem1.Enabled = False
        Me.PrintPreviewBarItem1.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_DocumentMap
        Me.PrintPreviewBarItem1.Id = 0
        Me.PrintPreviewBarItem1.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_DocumentMapLarge
        Me.PrintPreviewBarItem1.Name = "PrintPreviewBarItem1"
        SuperToolTip48.FixedTooltipWidth = True
        resources.ApplyResources(ToolTipTitleItem99, "ToolTipTitleItem48")
        ToolTipItem99.LeftIndent = 6
        resources.ApplyResources(ToolTipItem99, "ToolTipItem48")
        SuperToolTip48.Items.Add(ToolTipTitleItem99)
        SuperToolTip48.Items.Add(ToolTipItem99)
        SuperToolTip48.MaxWidth = 210
        Me.PrintPreviewBarItem1.SuperTip = SuperToolTip48
        Me.PrintPreviewBarItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'RibbonFormReport
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ClientPanel)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Name = "RibbonFormReport"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintRibbonController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemZoomTrackBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemZoomTrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ClientPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents ClientPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PrintPreviewStaticItem1 As DevExpress.XtraPrinting.Preview.PrintPreviewStaticItem
    Friend WithEvents PrintPreviewStaticItem2 As DevExpress.XtraPrinting.Preview.PrintPreviewStaticItem
    Friend WithEvents PrintPreviewStaticItem3 As DevExpress.XtraPrinting.Preview.PrintPreviewStaticItem
    Friend WithEvents PrintControl1 As DevExpress.XtraPrinting.Control.PrintControl
    Friend WithEvents PrintPreviewBarItem7 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem1 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewStaticItem4 As DevExpress.XtraPrinting.Preview.PrintPreviewStaticItem
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents PrintPreviewStaticItem5 As DevExpress.XtraPrinting.Preview.PrintPreviewStaticItem
    Friend WithEvents RepositoryItemZoomTrackBar1 As DevExpress.XtraEditors.Repository.RepositoryItemZoomTrackBar
    Friend WithEvents PrintPreviewBarItem2 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintRibbonController1 As DevExpress.XtraPrinting.Preview.PrintRibbonController
    Friend WithEvents BarStaticItem2 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents ZoomTrackBarEditItem1 As DevExpress.XtraPrinting.Preview.ZoomTrackBarEditItem
    Friend WithEvents RepositoryItemZoomTrackBar2 As DevExpress.XtraEditors.Repository.RepositoryItemZoomTrackBar
    Friend WithEvents PrintPreviewBarItem3 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem4 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem5 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem6 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem8 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem9 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem10 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem11 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem12 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem13 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem14 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem15 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem16 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem17 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem18 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem19 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem20 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem21 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem22 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem23 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem24 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem25 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem26 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem27 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem28 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem29 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem30 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem31 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem32 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem33 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem34 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem35 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem36 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem37 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem38 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem39 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem40 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem41 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem42 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem43 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem44 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem45 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem46 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem47 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewRibbonPage1 As DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPage
    Friend WithEvents PrintPreviewRibbonPageGroup2 As DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup
    Friend WithEvents PrintPreviewRibbonPageGroup3 As DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup
    Friend WithEvents PrintPreviewRibbonPageGroup4 As DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup
    Friend WithEvents PrintPreviewRibbonPageGroup5 As DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup
    Friend WithEvents PrintPreviewRibbonPageGroup6 As DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup
    Friend WithEvents PrintPreviewRibbonPageGroup7 As DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup

End Class
