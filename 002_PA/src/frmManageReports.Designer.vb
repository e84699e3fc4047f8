Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmManageReports
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmManageReports))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnImportDOC = New System.Windows.Forms.Button
        Me.btnImportRTF = New System.Windows.Forms.Button
        Me.btnEditor = New System.Windows.Forms.Button
        Me.btnExport = New System.Windows.Forms.Button
        Me.btnImport = New System.Windows.Forms.Button
        Me.btnFinish = New System.Windows.Forms.Button
        Me.dlgFind = New System.Windows.Forms.OpenFileDialog
        Me.dlgSave = New System.Windows.Forms.SaveFileDialog
        Me.gc = New DevExpress.XtraGrid.GridControl
        Me.viewRep = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GroupBox1.SuspendLayout()
        CType(Me.gc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewRep, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.gc)
        Me.GroupBox1.Controls.Add(Me.btnImportDOC)
        Me.GroupBox1.Controls.Add(Me.btnImportRTF)
        Me.GroupBox1.Controls.Add(Me.btnEditor)
        Me.GroupBox1.Controls.Add(Me.btnExport)
        Me.GroupBox1.Controls.Add(Me.btnImport)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(749, 456)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        '
        'btnImportDOC
        '
        Me.btnImportDOC.BackColor = System.Drawing.SystemColors.Control
        Me.btnImportDOC.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnImportDOC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnImportDOC.Location = New System.Drawing.Point(545, 101)
        Me.btnImportDOC.Name = "btnImportDOC"
        Me.btnImportDOC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnImportDOC.Size = New System.Drawing.Size(87, 25)
        Me.btnImportDOC.TabIndex = 17
        Me.btnImportDOC.Tag = "LT"
        Me.btnImportDOC.Text = "Import DOC"
        Me.btnImportDOC.UseVisualStyleBackColor = False
        '
        'btnImportRTF
        '
        Me.btnImportRTF.BackColor = System.Drawing.SystemColors.Control
        Me.btnImportRTF.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnImportRTF.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnImportRTF.Location = New System.Drawing.Point(545, 61)
        Me.btnImportRTF.Name = "btnImportRTF"
        Me.btnImportRTF.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnImportRTF.Size = New System.Drawing.Size(87, 25)
        Me.btnImportRTF.TabIndex = 16
        Me.btnImportRTF.Tag = "LT"
        Me.btnImportRTF.Text = "Import RTF"
        Me.btnImportRTF.UseVisualStyleBackColor = False
        '
        'btnEditor
        '
        Me.btnEditor.BackColor = System.Drawing.SystemColors.Control
        Me.btnEditor.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnEditor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnEditor.Location = New System.Drawing.Point(653, 197)
        Me.btnEditor.Name = "btnEditor"
        Me.btnEditor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnEditor.Size = New System.Drawing.Size(65, 25)
        Me.btnEditor.TabIndex = 15
        Me.btnEditor.Tag = "LT"
        Me.btnEditor.Text = "Editor"
        Me.btnEditor.UseVisualStyleBackColor = False
        '
        'btnExport
        '
        Me.btnExport.BackColor = System.Drawing.SystemColors.Control
        Me.btnExport.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnExport.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnExport.Location = New System.Drawing.Point(545, 197)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnExport.Size = New System.Drawing.Size(65, 25)
        Me.btnExport.TabIndex = 14
        Me.btnExport.Tag = "LT"
        Me.btnExport.Text = "Export"
        Me.btnExport.UseVisualStyleBackColor = False
        '
        'btnImport
        '
        Me.btnImport.BackColor = System.Drawing.SystemColors.Control
        Me.btnImport.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnImport.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnImport.Location = New System.Drawing.Point(545, 19)
        Me.btnImport.Name = "btnImport"
        Me.btnImport.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnImport.Size = New System.Drawing.Size(87, 25)
        Me.btnImport.TabIndex = 13
        Me.btnImport.Tag = "LT"
        Me.btnImport.Text = "Import REPX"
        Me.btnImport.UseVisualStyleBackColor = False
        '
        'btnFinish
        '
        Me.btnFinish.BackColor = System.Drawing.SystemColors.Control
        Me.btnFinish.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnFinish.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnFinish.Location = New System.Drawing.Point(696, 474)
        Me.btnFinish.Name = "btnFinish"
        Me.btnFinish.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnFinish.Size = New System.Drawing.Size(65, 25)
        Me.btnFinish.TabIndex = 11
        Me.btnFinish.Tag = "LT"
        Me.btnFinish.Text = "OK"
        Me.btnFinish.UseVisualStyleBackColor = False
        '
        'dlgFind
        '
        Me.dlgFind.Filter = "PetAdmin Report Files (*.REPX)|*.REPX|All Files (*.*)|*.*"
        Me.dlgFind.Title = "Import Report"
        '
        'dlgSave
        '
        Me.dlgSave.Filter = "PetAdmin Report Files (*.REPX)|*.REPX|All Files (*.*)|*.*"
        Me.dlgSave.Title = "Export Report"
        '
        'gc
        '
        Me.gc.Location = New System.Drawing.Point(27, 30)
        Me.gc.MainView = Me.viewRep
        Me.gc.Name = "gc"
        Me.gc.Size = New System.Drawing.Size(461, 191)
        Me.gc.TabIndex = 19
        Me.gc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewRep})
        '
        'viewRep
        '
        Me.viewRep.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4})
        Me.viewRep.GridControl = Me.gc
        Me.viewRep.Name = "viewRep"
        Me.viewRep.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Never
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Report Name"
        Me.GridColumn1.FieldName = "rep_name"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Report Type"
        Me.GridColumn2.FieldName = "rep_type"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Description"
        Me.GridColumn3.FieldName = "rep_desc"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "rep_no"
        Me.GridColumn4.FieldName = "rep_no"
        Me.GridColumn4.Name = "GridColumn4"
        '
        'frmManageReports
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(772, 512)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnFinish)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmManageReports"
        Me.Text = "Manage Reports"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.gc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewRep, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents btnFinish As System.Windows.Forms.Button
    Friend WithEvents dlgFind As System.Windows.Forms.OpenFileDialog
    Public WithEvents btnExport As System.Windows.Forms.Button
    Public WithEvents btnImport As System.Windows.Forms.Button
    Friend WithEvents dlgSave As System.Windows.Forms.SaveFileDialog
    Public WithEvents btnEditor As System.Windows.Forms.Button
    Public WithEvents btnImportRTF As System.Windows.Forms.Button
    Public WithEvents btnImportDOC As System.Windows.Forms.Button
    Friend WithEvents gc As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents viewRep As DevExpress.XtraGrid.Views.Grid.GridView
End Class
End Namespace
