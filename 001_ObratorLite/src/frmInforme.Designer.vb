<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInforme
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

#Region " Windows Form Designer generated code "

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim ListViewItem12 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"rrr", "rrr"}, -1)
        Dim ListViewItem13 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("rrr")
        Dim ListViewItem14 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"rrr", "rrr"}, -1)
        Me.lvFilesDriver = New System.Windows.Forms.ListView
        Me.colFile1 = New System.Windows.Forms.ColumnHeader
        Me.colDate1 = New System.Windows.Forms.ColumnHeader
        Me.tabGeneral = New System.Windows.Forms.TabControl
        Me.tabDrivers = New System.Windows.Forms.TabPage
        Me.lvDrivers = New System.Windows.Forms.ListView
        Me.colCard = New System.Windows.Forms.ColumnHeader
        Me.colName = New System.Windows.Forms.ColumnHeader
        Me.tabVehicles = New System.Windows.Forms.TabPage
        Me.lvFilesVehicle = New System.Windows.Forms.ListView
        Me.colFile2 = New System.Windows.Forms.ColumnHeader
        Me.colDate2 = New System.Windows.Forms.ColumnHeader
        Me.lvVehicles = New System.Windows.Forms.ListView
        Me.colVehicle = New System.Windows.Forms.ColumnHeader
        Me.ocolMatricula = New System.Windows.Forms.ColumnHeader
        Me.ExportarFicheroDialog = New System.Windows.Forms.SaveFileDialog
        Me.btnInfracciones = New System.Windows.Forms.Button
        Me.btnExportar = New System.Windows.Forms.Button
        Me.btnCompleto = New System.Windows.Forms.Button
        Me.btnContenido = New System.Windows.Forms.Button
        Me.txtSelectedFileName = New System.Windows.Forms.Label
        Me.tabGeneral.SuspendLayout()
        Me.tabDrivers.SuspendLayout()
        Me.tabVehicles.SuspendLayout()
        Me.SuspendLayout()
        '
        'lvFilesDriver
        '
        Me.lvFilesDriver.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lvFilesDriver.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colFile1, Me.colDate1})
        Me.lvFilesDriver.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvFilesDriver.FullRowSelect = True
        Me.lvFilesDriver.GridLines = True
        Me.lvFilesDriver.HideSelection = False
        Me.lvFilesDriver.LabelWrap = False
        Me.lvFilesDriver.Location = New System.Drawing.Point(379, 19)
        Me.lvFilesDriver.MultiSelect = False
        Me.lvFilesDriver.Name = "lvFilesDriver"
        Me.lvFilesDriver.Size = New System.Drawing.Size(373, 400)
        Me.lvFilesDriver.TabIndex = 1
        Me.lvFilesDriver.UseCompatibleStateImageBehavior = False
        Me.lvFilesDriver.Sorting = System.Windows.Forms.SortOrder.None
        Me.lvFilesDriver.View = System.Windows.Forms.View.Details
        '
        'colFile1
        '
        Me.colFile1.Text = "colFile1"
        Me.colFile1.Width = 275
        Me.colFile1.Tag = "string"
        '
        'colDate1
        '
        Me.colDate1.Text = "colDate1"
        Me.colDate1.Width = 104
        Me.colDate1.Tag = "date"
        '
        'tabGeneral
        '
        Me.tabGeneral.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.tabGeneral.Controls.Add(Me.tabDrivers)
        Me.tabGeneral.Controls.Add(Me.tabVehicles)
        Me.tabGeneral.Location = New System.Drawing.Point(6, 8)
        Me.tabGeneral.Name = "tabGeneral"
        Me.tabGeneral.SelectedIndex = 0
        Me.tabGeneral.Size = New System.Drawing.Size(766, 451)
        Me.tabGeneral.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.tabGeneral.TabIndex = 4
        '
        'tabDrivers
        '
        Me.tabDrivers.Controls.Add(Me.lvFilesDriver)
        Me.tabDrivers.Controls.Add(Me.lvDrivers)
        Me.tabDrivers.Location = New System.Drawing.Point(4, 22)
        Me.tabDrivers.Name = "tabDrivers"
        Me.tabDrivers.Padding = New System.Windows.Forms.Padding(3)
        Me.tabDrivers.Size = New System.Drawing.Size(758, 425)
        Me.tabDrivers.TabIndex = 0
        Me.tabDrivers.Text = "Conductores"
        Me.tabDrivers.UseVisualStyleBackColor = True
        '
        'lvDrivers
        '
        Me.lvDrivers.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lvDrivers.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colCard, Me.colName})
        Me.lvDrivers.FullRowSelect = True
        Me.lvDrivers.GridLines = True
        Me.lvDrivers.HideSelection = False
        Me.lvDrivers.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem12, ListViewItem13})
        Me.lvDrivers.LabelWrap = False
        Me.lvDrivers.Location = New System.Drawing.Point(6, 19)
        Me.lvDrivers.MultiSelect = False
        Me.lvDrivers.Name = "lvDrivers"
        Me.lvDrivers.ShowGroups = False
        Me.lvDrivers.Size = New System.Drawing.Size(367, 400)
        Me.lvDrivers.Sorting = System.Windows.Forms.SortOrder.None
        Me.lvDrivers.TabIndex = 3
        Me.lvDrivers.UseCompatibleStateImageBehavior = False
        Me.lvDrivers.View = System.Windows.Forms.View.Details
        '
        'colCard
        '
        Me.colCard.Text = "colCard"
        Me.colCard.Width = 99
        Me.colCard.Tag = "string"
        '
        'colName
        '
        Me.colName.Text = "colName"
        Me.colName.Width = 282
        Me.colName.Tag = "string"
        '
        'tabVehicles
        '
        Me.tabVehicles.Controls.Add(Me.lvFilesVehicle)
        Me.tabVehicles.Controls.Add(Me.lvVehicles)
        Me.tabVehicles.Location = New System.Drawing.Point(4, 22)
        Me.tabVehicles.Name = "tabVehicles"
        Me.tabVehicles.Padding = New System.Windows.Forms.Padding(3)
        Me.tabVehicles.Size = New System.Drawing.Size(758, 425)
        Me.tabVehicles.TabIndex = 1
        Me.tabVehicles.Text = "Vehículos"
        Me.tabVehicles.UseVisualStyleBackColor = True
        '
        'lvFilesVehicle
        '
        Me.lvFilesVehicle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lvFilesVehicle.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colFile2, Me.colDate2})
        Me.lvFilesVehicle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvFilesVehicle.FullRowSelect = True
        Me.lvFilesVehicle.GridLines = True
        Me.lvFilesVehicle.HideSelection = False
        Me.lvFilesVehicle.LabelWrap = False
        Me.lvFilesVehicle.Location = New System.Drawing.Point(164, 19)
        Me.lvFilesVehicle.MultiSelect = False
        Me.lvFilesVehicle.Name = "lvFilesVehicle"
        Me.lvFilesVehicle.Size = New System.Drawing.Size(588, 400)
        Me.lvFilesVehicle.Sorting = System.Windows.Forms.SortOrder.None
        Me.lvFilesVehicle.TabIndex = 7
        Me.lvFilesVehicle.UseCompatibleStateImageBehavior = False
        Me.lvFilesVehicle.View = System.Windows.Forms.View.Details
        '
        'colFile2
        '
        Me.colFile2.Text = "colFile2"
        Me.colFile2.Width = 400
        Me.colFile2.Tag = "string"
        '
        'colDate2
        '
        Me.colDate2.Text = "colDate2"
        Me.colDate2.Width = 100
        Me.colDate2.Tag = "date"
        '
        'lvVehicles
        '
        Me.lvVehicles.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lvVehicles.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colVehicle})
        Me.lvVehicles.FullRowSelect = True
        Me.lvVehicles.GridLines = True
        Me.lvVehicles.HideSelection = False
        ListViewItem14.StateImageIndex = 0
        Me.lvVehicles.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem14})
        Me.lvVehicles.Location = New System.Drawing.Point(6, 19)
        Me.lvVehicles.MultiSelect = False
        Me.lvVehicles.Name = "lvVehicles"
        Me.lvVehicles.Size = New System.Drawing.Size(152, 400)
        Me.lvVehicles.Sorting = System.Windows.Forms.SortOrder.None
        Me.lvVehicles.TabIndex = 6
        Me.lvVehicles.UseCompatibleStateImageBehavior = False
        Me.lvVehicles.View = System.Windows.Forms.View.Details
        '
        'colVehicle
        '
        Me.colVehicle.Text = "colVehicle"
        Me.colVehicle.Width = 300
        Me.colVehicle.Tag = "string"
        '
        'ocolMatricula
        '
        Me.ocolMatricula.Text = "Matrícula"
        Me.ocolMatricula.Width = 300
        Me.ocolMatricula.Tag = "string"
        '
        'btnInfracciones
        '
        Me.btnInfracciones.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInfracciones.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInfracciones.Location = New System.Drawing.Point(502, 491)
        Me.btnInfracciones.Name = "btnInfracciones"
        Me.btnInfracciones.Size = New System.Drawing.Size(132, 30)
        Me.btnInfracciones.TabIndex = 9
        Me.btnInfracciones.Text = "Sólo Infracciones"
        Me.btnInfracciones.UseVisualStyleBackColor = True
        '
        'btnExportar
        '
        Me.btnExportar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExportar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExportar.Location = New System.Drawing.Point(6, 491)
        Me.btnExportar.Name = "btnExportar"
        Me.btnExportar.Size = New System.Drawing.Size(132, 30)
        Me.btnExportar.TabIndex = 6
        Me.btnExportar.Text = "Exportar"
        Me.btnExportar.UseVisualStyleBackColor = True
        '
        'btnCompleto
        '
        Me.btnCompleto.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCompleto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCompleto.Location = New System.Drawing.Point(640, 491)
        Me.btnCompleto.Name = "btnCompleto"
        Me.btnCompleto.Size = New System.Drawing.Size(132, 30)
        Me.btnCompleto.TabIndex = 8
        Me.btnCompleto.Text = "Completo"
        Me.btnCompleto.UseVisualStyleBackColor = True
        '
        'btnContenido
        '
        Me.btnContenido.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnContenido.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnContenido.Location = New System.Drawing.Point(364, 491)
        Me.btnContenido.Name = "btnContenido"
        Me.btnContenido.Size = New System.Drawing.Size(132, 30)
        Me.btnContenido.TabIndex = 7
        Me.btnContenido.Text = "Contenido"
        Me.btnContenido.UseVisualStyleBackColor = True
        '
        'txtSelectedFileName
        '
        Me.txtSelectedFileName.BackColor = System.Drawing.Color.Ivory
        Me.txtSelectedFileName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSelectedFileName.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSelectedFileName.Location = New System.Drawing.Point(6, 464)
        Me.txtSelectedFileName.Name = "txtSelectedFileName"
        Me.txtSelectedFileName.Size = New System.Drawing.Size(766, 19)
        Me.txtSelectedFileName.TabIndex = 10
        Me.txtSelectedFileName.Text = "Label1"
        '
        'frmInforme
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(776, 531)
        Me.Controls.Add(Me.txtSelectedFileName)
        Me.Controls.Add(Me.btnCompleto)
        Me.Controls.Add(Me.btnContenido)
        Me.Controls.Add(Me.btnInfracciones)
        Me.Controls.Add(Me.btnExportar)
        Me.Controls.Add(Me.tabGeneral)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmInforme"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ver resumen de datos de un fichero"
        Me.tabGeneral.ResumeLayout(False)
        Me.tabDrivers.ResumeLayout(False)
        Me.tabVehicles.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

#Region " CONTROLES DE USUARIO "

#Region " LISTVIEWS (LISTAS DE FICHEROS) "

    Friend WithEvents lvFilesDriver As System.Windows.Forms.ListView
    Friend WithEvents colFile1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents tabGeneral As System.Windows.Forms.TabControl
    Friend WithEvents tabDrivers As System.Windows.Forms.TabPage
    Friend WithEvents tabVehicles As System.Windows.Forms.TabPage
    Friend WithEvents lvDrivers As System.Windows.Forms.ListView
    Friend WithEvents colCard As System.Windows.Forms.ColumnHeader
    Friend WithEvents colName As System.Windows.Forms.ColumnHeader
    Friend WithEvents lvVehicles As System.Windows.Forms.ListView
    Friend WithEvents colVehicle As System.Windows.Forms.ColumnHeader
    Friend WithEvents ocolMatricula As System.Windows.Forms.ColumnHeader
    Friend WithEvents colDate1 As System.Windows.Forms.ColumnHeader

#End Region

    Friend WithEvents lvFilesVehicle As System.Windows.Forms.ListView
    Friend WithEvents colFile2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents colDate2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ExportarFicheroDialog As System.Windows.Forms.SaveFileDialog

#Region " BUTTONS / BOTONES "

    Friend WithEvents btnInfracciones As System.Windows.Forms.Button
    Friend WithEvents btnExportar As System.Windows.Forms.Button
    Friend WithEvents btnCompleto As System.Windows.Forms.Button
    Friend WithEvents btnContenido As System.Windows.Forms.Button

#End Region

#Region " TEXTBOX "

    Friend WithEvents txtSelectedFileName As System.Windows.Forms.Label

#End Region

#End Region

End Class
