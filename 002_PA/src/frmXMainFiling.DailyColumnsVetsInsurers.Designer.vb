Namespace PA
Partial Class frmXMainFiling
    Inherits DevExpress.XtraEditors.XtraForm

    'The set-up of the run view's day columns, the Vets, Address Book and Insurers tabs and the status
    'buttons, laid out as the sibling tabs are (InitializeComponent calls it between Part5 and Part7).
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmXMainFiling))
        Me.viewDaily.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.run_code, Me.i0, Me.i1, Me.i2, Me.i3, Me.i4, Me.i5, Me.i6, Me.i7, Me.i8, Me.i9, Me.i10, Me.i11, Me.i12, Me.i13, Me.i14, Me.i15, Me.i16, Me.i17, Me.i18, Me.i19, Me.i20, Me.i21, Me.i22, Me.i23, Me.i24, Me.i25, Me.i26, Me.i27, Me.i28, Me.i29, Me.i30})
        Me.viewDaily.GridControl = Me.gcDaily
        Me.viewDaily.Name = "viewDaily"
        Me.viewDaily.OptionsBehavior.Editable = False
        Me.viewDaily.OptionsMenu.EnableColumnMenu = False
        Me.viewDaily.OptionsView.ColumnAutoWidth = False
        Me.viewDaily.OptionsView.ShowGroupPanel = False
        Me.viewDaily.OptionsView.ShowIndicator = False
        '
        'run_code
        '
        Me.run_code.Caption = "Run"
        Me.run_code.FieldName = "run_code"
        Me.run_code.Name = "run_code"
        Me.run_code.OptionsColumn.AllowEdit = False
        Me.run_code.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.run_code.Visible = True
        Me.run_code.VisibleIndex = 0
        Me.run_code.Width = 60
        '
        'i0
        '
        Me.i0.AppearanceCell.Options.UseTextOptions = True
        Me.i0.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i0.AppearanceHeader.Options.UseTextOptions = True
        Me.i0.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i0.Caption = "i0"
        Me.i0.ColumnEdit = Me.RepositoryItemMemoEdit3
        Me.i0.FieldName = "i0"
        Me.i0.Name = "i0"
        Me.i0.OptionsColumn.AllowEdit = False
        Me.i0.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.i0.Visible = True
        Me.i0.VisibleIndex = 1
        Me.i0.Width = 100
        '
        'RepositoryItemMemoEdit3
        '
        Me.RepositoryItemMemoEdit3.Name = "RepositoryItemMemoEdit3"
        '
        'i1
        '
        Me.i1.AppearanceCell.Options.UseTextOptions = True
        Me.i1.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i1.AppearanceHeader.Options.UseTextOptions = True
        Me.i1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i1.Caption = "i1"
        Me.i1.ColumnEdit = Me.RepositoryItemMemoEdit3
        Me.i1.FieldName = "i1"
        Me.i1.Name = "i1"
        Me.i1.OptionsColumn.AllowEdit = False
        Me.i1.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.i1.Visible = True
        Me.i1.VisibleIndex = 2
        Me.i1.Width = 100
        '
        'i2
        '
        Me.i2.AppearanceCell.Options.UseTextOptions = True
        Me.i2.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i2.AppearanceHeader.Options.UseTextOptions = True
        Me.i2.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i2.Caption = "i2"
        Me.i2.ColumnEdit = Me.RepositoryItemMemoEdit3
        Me.i2.FieldName = "i2"
        Me.i2.Name = "i2"
        Me.i2.OptionsColumn.AllowEdit = False
        Me.i2.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.i2.Visible = True
        Me.i2.VisibleIndex = 3
        Me.i2.Width = 100
        '
        'i3
        '
        Me.i3.AppearanceCell.Options.UseTextOptions = True
        Me.i3.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i3.AppearanceHeader.Options.UseTextOptions = True
        Me.i3.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i3.Caption = "i3"
        Me.i3.ColumnEdit = Me.RepositoryItemMemoEdit3
        Me.i3.FieldName = "i3"
        Me.i3.Name = "i3"
        Me.i3.OptionsColumn.AllowEdit = False
        Me.i3.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.i3.Visible = True
        Me.i3.VisibleIndex = 4
        Me.i3.Width = 100
        '
        'i4
        '
        Me.i4.AppearanceCell.Options.UseTextOptions = True
        Me.i4.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i4.AppearanceHeader.Options.UseTextOptions = True
        Me.i4.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i4.Caption = "i4"
        Me.i4.ColumnEdit = Me.RepositoryItemMemoEdit3
        Me.i4.FieldName = "i4"
        Me.i4.Name = "i4"
        Me.i4.OptionsColumn.AllowEdit = False
        Me.i4.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.i4.Visible = True
        Me.i4.VisibleIndex = 5
        Me.i4.Width = 100
        '
        'i5
        '
        Me.i5.AppearanceCell.Options.UseTextOptions = True
        Me.i5.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i5.AppearanceHeader.Options.UseTextOptions = True
        Me.i5.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i5.Caption = "i5"
        Me.i5.ColumnEdit = Me.RepositoryItemMemoEdit3
        Me.i5.FieldName = "i5"
        Me.i5.Name = "i5"
        Me.i5.OptionsColumn.AllowEdit = False
        Me.i5.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.i5.Visible = True
        Me.i5.VisibleIndex = 6
        Me.i5.Width = 100
        '
        'i6
        '
        Me.i6.AppearanceCell.Options.UseTextOptions = True
        Me.i6.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i6.AppearanceHeader.Options.UseTextOptions = True
        Me.i6.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i6.Caption = "i6"
        Me.i6.ColumnEdit = Me.RepositoryItemMemoEdit3
        Me.i6.FieldName = "i6"
        Me.i6.Name = "i6"
        Me.i6.OptionsColumn.AllowEdit = False
        Me.i6.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.i6.Visible = True
        Me.i6.VisibleIndex = 7
        Me.i6.Width = 100
        '
        'i7
        '
        Me.i7.AppearanceCell.Options.UseTextOptions = True
        Me.i7.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i7.AppearanceHeader.Options.UseTextOptions = True
        Me.i7.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i7.Caption = "i7"
        Me.i7.ColumnEdit = Me.RepositoryItemMemoEdit3
        Me.i7.FieldName = "i7"
        Me.i7.Name = "i7"
        Me.i7.OptionsColumn.AllowEdit = False
        Me.i7.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.i7.Visible = True
        Me.i7.VisibleIndex = 8
        Me.i7.Width = 100
        '
        'i8
        '
        Me.i8.AppearanceCell.Options.UseTextOptions = True
        Me.i8.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i8.AppearanceHeader.Options.UseTextOptions = True
        Me.i8.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i8.Caption = "i8"
        Me.i8.ColumnEdit = Me.RepositoryItemMemoEdit3
        Me.i8.FieldName = "i8"
        Me.i8.Name = "i8"
        Me.i8.OptionsColumn.AllowEdit = False
        Me.i8.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.i8.Visible = True
        Me.i8.VisibleIndex = 9
        Me.i8.Width = 100
        '
        'i9
        '
        Me.i9.AppearanceCell.Options.UseTextOptions = True
        Me.i9.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i9.AppearanceHeader.Options.UseTextOptions = True
        Me.i9.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i9.Caption = "i9"
        Me.i9.ColumnEdit = Me.RepositoryItemMemoEdit3
        Me.i9.FieldName = "i9"
        Me.i9.Name = "i9"
        Me.i9.OptionsColumn.AllowEdit = False
        Me.i9.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.i9.Visible = True
        Me.i9.VisibleIndex = 10
        Me.i9.Width = 100
        '
        'i10
        '
        Me.i10.AppearanceCell.Options.UseTextOptions = True
        Me.i10.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i10.AppearanceHeader.Options.UseTextOptions = True
        Me.i10.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i10.Caption = "i10"
        Me.i10.ColumnEdit = Me.RepositoryItemMemoEdit3
        Me.i10.FieldName = "i10"
        Me.i10.Name = "i10"
        Me.i10.OptionsColumn.AllowEdit = False
        Me.i10.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.i10.Visible = True
        Me.i10.VisibleIndex = 11
        Me.i10.Width = 100
        '
        'i11
        '
        Me.i11.AppearanceCell.Options.UseTextOptions = True
        Me.i11.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i11.AppearanceHeader.Options.UseTextOptions = True
        Me.i11.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i11.Caption = "i11"
        Me.i11.ColumnEdit = Me.RepositoryItemMemoEdit3
        Me.i11.FieldName = "i11"
        Me.i11.Name = "i11"
        Me.i11.OptionsColumn.AllowEdit = False
        Me.i11.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.i11.Visible = True
        Me.i11.VisibleIndex = 12
        Me.i11.Width = 100
        '
        'i12
        '
        Me.i12.AppearanceCell.Options.UseTextOptions = True
        Me.i12.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i12.AppearanceHeader.Options.UseTextOptions = True
        Me.i12.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i12.Caption = "i12"
        Me.i12.ColumnEdit = Me.RepositoryItemMemoEdit3
        Me.i12.FieldName = "i12"
        Me.i12.Name = "i12"
        Me.i12.OptionsColumn.AllowEdit = False
        Me.i12.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.i12.Visible = True
        Me.i12.VisibleIndex = 13
        Me.i12.Width = 100
        '
        'i13
        '
        Me.i13.AppearanceCell.Options.UseTextOptions = True
        Me.i13.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i13.AppearanceHeader.Options.UseTextOptions = True
        Me.i13.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i13.Caption = "i13"
        Me.i13.ColumnEdit = Me.RepositoryItemMemoEdit3
        Me.i13.FieldName = "i13"
        Me.i13.Name = "i13"
        Me.i13.OptionsColumn.AllowEdit = False
        Me.i13.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.i13.Visible = True
        Me.i13.VisibleIndex = 14
        Me.i13.Width = 100
        '
        'i14
        '
        Me.i14.AppearanceCell.Options.UseTextOptions = True
        Me.i14.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i14.AppearanceHeader.Options.UseTextOptions = True
        Me.i14.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i14.Caption = "i14"
        Me.i14.ColumnEdit = Me.RepositoryItemMemoEdit3
        Me.i14.FieldName = "i14"
        Me.i14.Name = "i14"
        Me.i14.OptionsColumn.AllowEdit = False
        Me.i14.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.i14.Visible = True
        Me.i14.VisibleIndex = 15
        Me.i14.Width = 100
        '
        'i15
        '
        Me.i15.AppearanceCell.Options.UseTextOptions = True
        Me.i15.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i15.AppearanceHeader.Options.UseTextOptions = True
        Me.i15.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i15.Caption = "i15"
        Me.i15.ColumnEdit = Me.RepositoryItemMemoEdit3
        Me.i15.FieldName = "i15"
        Me.i15.Name = "i15"
        Me.i15.OptionsColumn.AllowEdit = False
        Me.i15.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.i15.Visible = True
        Me.i15.VisibleIndex = 16
        Me.i15.Width = 100
        '
        'i16
        '
        Me.i16.AppearanceCell.Options.UseTextOptions = True
        Me.i16.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i16.AppearanceHeader.Options.UseTextOptions = True
        Me.i16.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i16.Caption = "i16"
        Me.i16.ColumnEdit = Me.RepositoryItemMemoEdit3
        Me.i16.FieldName = "i16"
        Me.i16.Name = "i16"
        Me.i16.OptionsColumn.AllowEdit = False
        Me.i16.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.i16.Visible = True
        Me.i16.VisibleIndex = 17
        Me.i16.Width = 100
        '
        'i17
        '
        Me.i17.AppearanceCell.Options.UseTextOptions = True
        Me.i17.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i17.AppearanceHeader.Options.UseTextOptions = True
        Me.i17.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i17.Caption = "i17"
        Me.i17.ColumnEdit = Me.RepositoryItemMemoEdit3
        Me.i17.FieldName = "i17"
        Me.i17.Name = "i17"
        Me.i17.OptionsColumn.AllowEdit = False
        Me.i17.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.i17.Visible = True
        Me.i17.VisibleIndex = 18
        Me.i17.Width = 100
        '
        'i18
        '
        Me.i18.AppearanceCell.Options.UseTextOptions = True
        Me.i18.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i18.AppearanceHeader.Options.UseTextOptions = True
        Me.i18.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i18.Caption = "i18"
        Me.i18.ColumnEdit = Me.RepositoryItemMemoEdit3
        Me.i18.FieldName = "i18"
        Me.i18.Name = "i18"
        Me.i18.OptionsColumn.AllowEdit = False
        Me.i18.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.i18.Visible = True
        Me.i18.VisibleIndex = 19
        Me.i18.Width = 100
        '
        'i19
        '
        Me.i19.AppearanceCell.Options.UseTextOptions = True
        Me.i19.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i19.AppearanceHeader.Options.UseTextOptions = True
        Me.i19.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i19.Caption = "i19"
        Me.i19.ColumnEdit = Me.RepositoryItemMemoEdit3
        Me.i19.FieldName = "i19"
        Me.i19.Name = "i19"
        Me.i19.OptionsColumn.AllowEdit = False
        Me.i19.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.i19.Visible = True
        Me.i19.VisibleIndex = 20
        Me.i19.Width = 100
        '
        'i20
        '
        Me.i20.AppearanceCell.Options.UseTextOptions = True
        Me.i20.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i20.AppearanceHeader.Options.UseTextOptions = True
        Me.i20.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i20.Caption = "i20"
        Me.i20.ColumnEdit = Me.RepositoryItemMemoEdit3
        Me.i20.FieldName = "i20"
        Me.i20.Name = "i20"
        Me.i20.OptionsColumn.AllowEdit = False
        Me.i20.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.i20.Visible = True
        Me.i20.VisibleIndex = 21
        Me.i20.Width = 100
        '
        'i21
        '
        Me.i21.AppearanceCell.Options.UseTextOptions = True
        Me.i21.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i21.AppearanceHeader.Options.UseTextOptions = True
        Me.i21.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i21.Caption = "i21"
        Me.i21.ColumnEdit = Me.RepositoryItemMemoEdit3
        Me.i21.FieldName = "i21"
        Me.i21.Name = "i21"
        Me.i21.OptionsColumn.AllowEdit = False
        Me.i21.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.i21.Visible = True
        Me.i21.VisibleIndex = 22
        Me.i21.Width = 100
        '
        'i22
        '
        Me.i22.AppearanceCell.Options.UseTextOptions = True
        Me.i22.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i22.AppearanceHeader.Options.UseTextOptions = True
        Me.i22.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i22.Caption = "i22"
        Me.i22.ColumnEdit = Me.RepositoryItemMemoEdit3
        Me.i22.FieldName = "i22"
        Me.i22.Name = "i22"
        Me.i22.OptionsColumn.AllowEdit = False
        Me.i22.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.i22.Visible = True
        Me.i22.VisibleIndex = 23
        Me.i22.Width = 100
        '
        'i23
        '
        Me.i23.AppearanceCell.Options.UseTextOptions = True
        Me.i23.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i23.AppearanceHeader.Options.UseTextOptions = True
        Me.i23.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i23.Caption = "i23"
        Me.i23.ColumnEdit = Me.RepositoryItemMemoEdit3
        Me.i23.FieldName = "i23"
        Me.i23.Name = "i23"
        Me.i23.OptionsColumn.AllowEdit = False
        Me.i23.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.i23.Visible = True
        Me.i23.VisibleIndex = 24
        Me.i23.Width = 100
        '
        'i24
        '
        Me.i24.AppearanceCell.Options.UseTextOptions = True
        Me.i24.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i24.AppearanceHeader.Options.UseTextOptions = True
        Me.i24.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i24.Caption = "i24"
        Me.i24.ColumnEdit = Me.RepositoryItemMemoEdit3
        Me.i24.FieldName = "i24"
        Me.i24.Name = "i24"
        Me.i24.OptionsColumn.AllowEdit = False
        Me.i24.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.i24.Visible = True
        Me.i24.VisibleIndex = 25
        Me.i24.Width = 100
        '
        'i25
        '
        Me.i25.AppearanceCell.Options.UseTextOptions = True
        Me.i25.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i25.AppearanceHeader.Options.UseTextOptions = True
        Me.i25.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i25.Caption = "i25"
        Me.i25.ColumnEdit = Me.RepositoryItemMemoEdit3
        Me.i25.FieldName = "i25"
        Me.i25.Name = "i25"
        Me.i25.OptionsColumn.AllowEdit = False
        Me.i25.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.i25.Visible = True
        Me.i25.VisibleIndex = 26
        Me.i25.Width = 100
        '
        'i26
        '
        Me.i26.AppearanceCell.Options.UseTextOptions = True
        Me.i26.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i26.AppearanceHeader.Options.UseTextOptions = True
        Me.i26.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i26.Caption = "i26"
        Me.i26.ColumnEdit = Me.RepositoryItemMemoEdit3
        Me.i26.FieldName = "i26"
        Me.i26.Name = "i26"
        Me.i26.OptionsColumn.AllowEdit = False
        Me.i26.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.i26.Visible = True
        Me.i26.VisibleIndex = 27
        Me.i26.Width = 100
        '
        'i27
        '
        Me.i27.AppearanceCell.Options.UseTextOptions = True
        Me.i27.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i27.AppearanceHeader.Options.UseTextOptions = True
        Me.i27.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i27.Caption = "i27"
        Me.i27.ColumnEdit = Me.RepositoryItemMemoEdit3
        Me.i27.FieldName = "i27"
        Me.i27.Name = "i27"
        Me.i27.OptionsColumn.AllowEdit = False
        Me.i27.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.i27.Visible = True
        Me.i27.VisibleIndex = 28
        Me.i27.Width = 100
        '
        'i28
        '
        Me.i28.AppearanceCell.Options.UseTextOptions = True
        Me.i28.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i28.AppearanceHeader.Options.UseTextOptions = True
        Me.i28.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i28.Caption = "i28"
        Me.i28.ColumnEdit = Me.RepositoryItemMemoEdit3
        Me.i28.FieldName = "i28"
        Me.i28.Name = "i28"
        Me.i28.OptionsColumn.AllowEdit = False
        Me.i28.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.i28.Visible = True
        Me.i28.VisibleIndex = 29
        Me.i28.Width = 100
        '
        'i29
        '
        Me.i29.AppearanceCell.Options.UseTextOptions = True
        Me.i29.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i29.AppearanceHeader.Options.UseTextOptions = True
        Me.i29.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i29.Caption = "i29"
        Me.i29.ColumnEdit = Me.RepositoryItemMemoEdit3
        Me.i29.FieldName = "i29"
        Me.i29.Name = "i29"
        Me.i29.OptionsColumn.AllowEdit = False
        Me.i29.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.i29.Visible = True
        Me.i29.VisibleIndex = 30
        Me.i29.Width = 100
        '
        'i30
        '
        Me.i30.AppearanceCell.Options.UseTextOptions = True
        Me.i30.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i30.AppearanceHeader.Options.UseTextOptions = True
        Me.i30.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.i30.Caption = "i30"
        Me.i30.ColumnEdit = Me.RepositoryItemMemoEdit3
        Me.i30.FieldName = "i30"
        Me.i30.Name = "i30"
        Me.i30.OptionsColumn.AllowEdit = False
        Me.i30.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.i30.Visible = True
        Me.i30.VisibleIndex = 31
        Me.i30.Width = 100
        '
        'tabvets
        '
        Me.tabvets.Controls.Add(Me.lblVetsSearch)
        Me.tabvets.Controls.Add(Me.PictureEdit8)
        Me.tabvets.Controls.Add(Me.PanelControl7)
        Me.tabvets.Name = "tabvets"
        Me.tabvets.Size = New System.Drawing.Size(777, 386)
        Me.tabvets.Text = "Vets"
        '
        'lblVetsSearch
        '
        Me.lblVetsSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblVetsSearch.Appearance.ForeColor = System.Drawing.Color.Gray
        Me.lblVetsSearch.Appearance.Options.UseForeColor = True
        Me.lblVetsSearch.Location = New System.Drawing.Point(641, 38)
        Me.lblVetsSearch.Name = "lblVetsSearch"
        Me.lblVetsSearch.Size = New System.Drawing.Size(78, 13)
        Me.lblVetsSearch.TabIndex = 89
        Me.lblVetsSearch.Text = "Search Practice"
        Me.lblVetsSearch.Visible = False
        '
        'PictureEdit8
        '
        Me.PictureEdit8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit8.EditValue = CType(resources.GetObject("PictureEdit8.EditValue"), Object)
        Me.PictureEdit8.Location = New System.Drawing.Point(728, 4)
        Me.PictureEdit8.MenuManager = Me.BarManager1
        Me.PictureEdit8.Name = "PictureEdit8"
        Me.PictureEdit8.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit8.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit8.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit8.Size = New System.Drawing.Size(45, 45)
        Me.PictureEdit8.TabIndex = 87
        '
        'PanelControl7
        '
        Me.PanelControl7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl7.Controls.Add(Me.btnSearchVetsOptions)
        Me.PanelControl7.Controls.Add(Me.cmbVetsSearch)
        Me.PanelControl7.Controls.Add(Me.mnuVetsSearch)
        Me.PanelControl7.Controls.Add(Me.gcVets)
        Me.PanelControl7.Controls.Add(Me.StandaloneBarDockControl7)
        Me.PanelControl7.Location = New System.Drawing.Point(3, 52)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(770, 332)
        Me.PanelControl7.TabIndex = 0
        '
        'btnSearchVetsOptions
        '
        Me.btnSearchVetsOptions.AllowFocus = False
        Me.btnSearchVetsOptions.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearchVetsOptions.Location = New System.Drawing.Point(535, 5)
        Me.btnSearchVetsOptions.Name = "btnSearchVetsOptions"
        Me.btnSearchVetsOptions.Size = New System.Drawing.Size(94, 19)
        Me.btnSearchVetsOptions.TabIndex = 92
        Me.btnSearchVetsOptions.Text = "Search contains"
        '
        'cmbVetsSearch
        '
        Me.cmbVetsSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbVetsSearch.Location = New System.Drawing.Point(747, 6)
        Me.cmbVetsSearch.MenuManager = Me.BarManager1
        Me.cmbVetsSearch.Name = "cmbVetsSearch"
        Me.cmbVetsSearch.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbVetsSearch.Properties.DropDownRows = 40
        Me.cmbVetsSearch.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbVetsSearch.Size = New System.Drawing.Size(18, 18)
        Me.cmbVetsSearch.TabIndex = 89
        '
        'mnuVetsSearch
        '
        Me.mnuVetsSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.mnuVetsSearch.Location = New System.Drawing.Point(635, 5)
        Me.mnuVetsSearch.MenuManager = Me.BarManager1
        Me.mnuVetsSearch.Name = "mnuVetsSearch"
        Me.mnuVetsSearch.Size = New System.Drawing.Size(130, 20)
        Me.mnuVetsSearch.TabIndex = 87
        '
        'gcVets
        '
        Me.gcVets.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcVets.Location = New System.Drawing.Point(2, 32)
        Me.gcVets.MainView = Me.viewVets
        Me.gcVets.Name = "gcVets"
        Me.gcVets.Size = New System.Drawing.Size(766, 298)
        Me.gcVets.TabIndex = 71
        Me.gcVets.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewVets})
        '
        'viewVets
        '
        Me.viewVets.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn16, Me.GridColumn17, Me.GridColumn18, Me.GridColumn19, Me.GridColumn102, Me.GridColumn103, Me.GridColumn104})
        Me.viewVets.GridControl = Me.gcVets
        Me.viewVets.Name = "viewVets"
        Me.viewVets.OptionsBehavior.Editable = False
        Me.viewVets.OptionsMenu.EnableColumnMenu = False
        Me.viewVets.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.viewVets.OptionsView.ColumnAutoWidth = False
        Me.viewVets.OptionsView.ShowGroupPanel = False
        Me.viewVets.OptionsView.ShowIndicator = False
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "Vet ID"
        Me.GridColumn16.FieldName = "vet_no"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 0
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "Practice"
        Me.GridColumn17.FieldName = "vet_practice_name"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 1
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Address"
        Me.GridColumn18.FieldName = "vet_addr"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 2
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "Phone"
        Me.GridColumn19.FieldName = "vet_telno_1"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 3
        '
        'GridColumn102
        '
        Me.GridColumn102.Caption = "Phone 2"
        Me.GridColumn102.FieldName = "vet_telno_2"
        Me.GridColumn102.Name = "GridColumn102"
        Me.GridColumn102.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn102.Visible = True
        Me.GridColumn102.VisibleIndex = 4
        '
        'GridColumn103
        '
        Me.GridColumn103.Caption = "Email"
        Me.GridColumn103.FieldName = "vet_email"
        Me.GridColumn103.Name = "GridColumn103"
        Me.GridColumn103.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn103.Visible = True
        Me.GridColumn103.VisibleIndex = 5
        '
        'GridColumn104
        '
        Me.GridColumn104.Caption = "Fax"
        Me.GridColumn104.FieldName = "vet_faxno"
        Me.GridColumn104.Name = "GridColumn104"
        Me.GridColumn104.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn104.Visible = True
        Me.GridColumn104.VisibleIndex = 6
        '
        'tabaddressbook
        '
        Me.tabaddressbook.Controls.Add(Me.lblAddrSearch)
        Me.tabaddressbook.Controls.Add(Me.PictureEdit9)
        Me.tabaddressbook.Controls.Add(Me.PanelControl9)
        Me.tabaddressbook.Name = "tabaddressbook"
        Me.tabaddressbook.Size = New System.Drawing.Size(777, 386)
        Me.tabaddressbook.Text = "Address Book"
        '
        'lblAddrSearch
        '
        Me.lblAddrSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAddrSearch.Appearance.ForeColor = System.Drawing.Color.Gray
        Me.lblAddrSearch.Appearance.Options.UseForeColor = True
        Me.lblAddrSearch.Location = New System.Drawing.Point(641, 38)
        Me.lblAddrSearch.Name = "lblAddrSearch"
        Me.lblAddrSearch.Size = New System.Drawing.Size(78, 13)
        Me.lblAddrSearch.TabIndex = 89
        Me.lblAddrSearch.Text = "Search Name"
        Me.lblAddrSearch.Visible = False
        '
        'PictureEdit9
        '
        Me.PictureEdit9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit9.EditValue = CType(resources.GetObject("PictureEdit9.EditValue"), Object)
        Me.PictureEdit9.Location = New System.Drawing.Point(728, 4)
        Me.PictureEdit9.MenuManager = Me.BarManager1
        Me.PictureEdit9.Name = "PictureEdit9"
        Me.PictureEdit9.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit9.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit9.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit9.Size = New System.Drawing.Size(45, 45)
        Me.PictureEdit9.TabIndex = 87
        '
        'PanelControl9
        '
        Me.PanelControl9.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl9.Controls.Add(Me.btnSearchAddressOptions)
        Me.PanelControl9.Controls.Add(Me.cmbAddrSearch)
        Me.PanelControl9.Controls.Add(Me.mnuAddrSearch)
        Me.PanelControl9.Controls.Add(Me.gcAddress)
        Me.PanelControl9.Controls.Add(Me.StandaloneBarDockControl9)
        Me.PanelControl9.Location = New System.Drawing.Point(3, 52)
        Me.PanelControl9.Name = "PanelControl9"
        Me.PanelControl9.Size = New System.Drawing.Size(770, 332)
        Me.PanelControl9.TabIndex = 0
        '
        'btnSearchAddressOptions
        '
        Me.btnSearchAddressOptions.AllowFocus = False
        Me.btnSearchAddressOptions.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearchAddressOptions.Location = New System.Drawing.Point(535, 5)
        Me.btnSearchAddressOptions.Name = "btnSearchAddressOptions"
        Me.btnSearchAddressOptions.Size = New System.Drawing.Size(94, 19)
        Me.btnSearchAddressOptions.TabIndex = 92
        Me.btnSearchAddressOptions.Text = "Search contains"
        '
        'cmbAddrSearch
        '
        Me.cmbAddrSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbAddrSearch.Location = New System.Drawing.Point(747, 6)
        Me.cmbAddrSearch.MenuManager = Me.BarManager1
        Me.cmbAddrSearch.Name = "cmbAddrSearch"
        Me.cmbAddrSearch.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbAddrSearch.Properties.DropDownRows = 40
        Me.cmbAddrSearch.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbAddrSearch.Size = New System.Drawing.Size(18, 18)
        Me.cmbAddrSearch.TabIndex = 89
        '
        'mnuAddrSearch
        '
        Me.mnuAddrSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.mnuAddrSearch.Location = New System.Drawing.Point(635, 5)
        Me.mnuAddrSearch.MenuManager = Me.BarManager1
        Me.mnuAddrSearch.Name = "mnuAddrSearch"
        Me.mnuAddrSearch.Size = New System.Drawing.Size(130, 20)
        Me.mnuAddrSearch.TabIndex = 87
        '
        'gcAddress
        '
        Me.gcAddress.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcAddress.Location = New System.Drawing.Point(2, 32)
        Me.gcAddress.MainView = Me.viewAddress
        Me.gcAddress.Name = "gcAddress"
        Me.gcAddress.Size = New System.Drawing.Size(766, 298)
        Me.gcAddress.TabIndex = 71
        Me.gcAddress.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewAddress})
        '
        'viewAddress
        '
        Me.viewAddress.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15})
        Me.viewAddress.GridControl = Me.gcAddress
        Me.viewAddress.Name = "viewAddress"
        Me.viewAddress.OptionsBehavior.Editable = False
        Me.viewAddress.OptionsMenu.EnableColumnMenu = False
        Me.viewAddress.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.viewAddress.OptionsView.ColumnAutoWidth = False
        Me.viewAddress.OptionsView.ShowGroupPanel = False
        Me.viewAddress.OptionsView.ShowIndicator = False
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Address ID"
        Me.GridColumn7.FieldName = "abk_no"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 0
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Name"
        Me.GridColumn8.FieldName = "abk_name"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 1
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Company"
        Me.GridColumn9.FieldName = "abk_company_name"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 2
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Address"
        Me.GridColumn10.FieldName = "abk_addr"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 3
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "Phone"
        Me.GridColumn11.FieldName = "abk_telno_1"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 4
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "Mobile"
        Me.GridColumn12.FieldName = "abk_telno_mobile"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 5
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "Phone 2"
        Me.GridColumn13.FieldName = "abk_telno_2"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 6
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "Email"
        Me.GridColumn14.FieldName = "abk_email"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 7
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Notes"
        Me.GridColumn15.FieldName = "abk_notes"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 8
        '
        'tabinsurers
        '
        Me.tabinsurers.Controls.Add(Me.lblInsurerSearch)
        Me.tabinsurers.Controls.Add(Me.PictureEdit10)
        Me.tabinsurers.Controls.Add(Me.PanelControl10)
        Me.tabinsurers.Name = "tabinsurers"
        Me.tabinsurers.Size = New System.Drawing.Size(777, 386)
        Me.tabinsurers.Text = "Insurers"
        '
        'lblInsurerSearch
        '
        Me.lblInsurerSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblInsurerSearch.Appearance.ForeColor = System.Drawing.Color.Gray
        Me.lblInsurerSearch.Appearance.Options.UseForeColor = True
        Me.lblInsurerSearch.Location = New System.Drawing.Point(641, 38)
        Me.lblInsurerSearch.Name = "lblInsurerSearch"
        Me.lblInsurerSearch.Size = New System.Drawing.Size(78, 13)
        Me.lblInsurerSearch.TabIndex = 89
        Me.lblInsurerSearch.Text = "Search Insurer"
        Me.lblInsurerSearch.Visible = False
        '
        'PictureEdit10
        '
        Me.PictureEdit10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit10.EditValue = CType(resources.GetObject("PictureEdit10.EditValue"), Object)
        Me.PictureEdit10.Location = New System.Drawing.Point(728, 4)
        Me.PictureEdit10.MenuManager = Me.BarManager1
        Me.PictureEdit10.Name = "PictureEdit10"
        Me.PictureEdit10.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit10.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit10.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit10.Size = New System.Drawing.Size(45, 45)
        Me.PictureEdit10.TabIndex = 87
        '
        'PanelControl10
        '
        Me.PanelControl10.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl10.Controls.Add(Me.btnSearchInsurersOptions)
        Me.PanelControl10.Controls.Add(Me.cmbInsurerSearch)
        Me.PanelControl10.Controls.Add(Me.mnuInsurerSearch)
        Me.PanelControl10.Controls.Add(Me.gcInsurer)
        Me.PanelControl10.Controls.Add(Me.StandaloneBarDockControl10)
        Me.PanelControl10.Location = New System.Drawing.Point(3, 52)
        Me.PanelControl10.Name = "PanelControl10"
        Me.PanelControl10.Size = New System.Drawing.Size(770, 332)
        Me.PanelControl10.TabIndex = 0
        '
        'btnSearchInsurersOptions
        '
        Me.btnSearchInsurersOptions.AllowFocus = False
        Me.btnSearchInsurersOptions.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearchInsurersOptions.Location = New System.Drawing.Point(535, 5)
        Me.btnSearchInsurersOptions.Name = "btnSearchInsurersOptions"
        Me.btnSearchInsurersOptions.Size = New System.Drawing.Size(94, 19)
        Me.btnSearchInsurersOptions.TabIndex = 92
        Me.btnSearchInsurersOptions.Text = "Search contains"
        '
        'cmbInsurerSearch
        '
        Me.cmbInsurerSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbInsurerSearch.Location = New System.Drawing.Point(747, 6)
        Me.cmbInsurerSearch.MenuManager = Me.BarManager1
        Me.cmbInsurerSearch.Name = "cmbInsurerSearch"
        Me.cmbInsurerSearch.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbInsurerSearch.Properties.DropDownRows = 40
        Me.cmbInsurerSearch.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbInsurerSearch.Size = New System.Drawing.Size(18, 18)
        Me.cmbInsurerSearch.TabIndex = 89
        '
        'mnuInsurerSearch
        '
        Me.mnuInsurerSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.mnuInsurerSearch.Location = New System.Drawing.Point(635, 5)
        Me.mnuInsurerSearch.MenuManager = Me.BarManager1
        Me.mnuInsurerSearch.Name = "mnuInsurerSearch"
        Me.mnuInsurerSearch.Size = New System.Drawing.Size(130, 20)
        Me.mnuInsurerSearch.TabIndex = 87
        '
        'gcInsurer
        '
        Me.gcInsurer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcInsurer.Location = New System.Drawing.Point(2, 32)
        Me.gcInsurer.MainView = Me.viewInsurers
        Me.gcInsurer.Name = "gcInsurer"
        Me.gcInsurer.Size = New System.Drawing.Size(766, 298)
        Me.gcInsurer.TabIndex = 71
        Me.gcInsurer.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewInsurers})
        '
        'viewInsurers
        '
        Me.viewInsurers.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6})
        Me.viewInsurers.GridControl = Me.gcInsurer
        Me.viewInsurers.Name = "viewInsurers"
        Me.viewInsurers.OptionsBehavior.Editable = False
        Me.viewInsurers.OptionsMenu.EnableColumnMenu = False
        Me.viewInsurers.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.viewInsurers.OptionsView.ColumnAutoWidth = False
        Me.viewInsurers.OptionsView.ShowGroupPanel = False
        Me.viewInsurers.OptionsView.ShowIndicator = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Insurer ID"
        Me.GridColumn1.FieldName = "pins_no"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Insurer"
        Me.GridColumn2.FieldName = "pins_name"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Address"
        Me.GridColumn3.FieldName = "pins_addr"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Phone"
        Me.GridColumn4.FieldName = "pins_telno_1"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Phone 2"
        Me.GridColumn5.FieldName = "pins_telno_2"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Notes"
        Me.GridColumn6.FieldName = "pins_notes"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 5
        '
        'btnStandBy
        '
        Me.btnStandBy.ImageOptions.ImageIndex = 5
        Me.btnStandBy.ImageOptions.ImageList = Me.ImageCollection1
        Me.btnStandBy.Location = New System.Drawing.Point(561, 6)
        Me.btnStandBy.Name = "btnStandBy"
        Me.btnStandBy.Size = New System.Drawing.Size(105, 24)
        Me.btnStandBy.TabIndex = 94
        Me.btnStandBy.Text = "Stand By"
        Me.btnStandBy.ToolTip = "Click this button to display (or hide) stand-by bookings."
        '
        'btnNoShow
        '
        Me.btnNoShow.ImageOptions.ImageIndex = 3
        Me.btnNoShow.ImageOptions.ImageList = Me.ImageCollection1
        Me.btnNoShow.Location = New System.Drawing.Point(339, 6)
        Me.btnNoShow.Name = "btnNoShow"
        Me.btnNoShow.Size = New System.Drawing.Size(105, 24)
        Me.btnNoShow.TabIndex = 91
        Me.btnNoShow.Text = "No Show"
        Me.btnNoShow.ToolTip = "Click this button to display (or hide) no-show bookings."
        '
        'btnProvisional
        '
        Me.btnProvisional.ImageOptions.ImageIndex = 4
        Me.btnProvisional.ImageOptions.ImageList = Me.ImageCollection1
        Me.btnProvisional.Location = New System.Drawing.Point(450, 6)
        Me.btnProvisional.Name = "btnProvisional"
        Me.btnProvisional.Size = New System.Drawing.Size(105, 24)
        Me.btnProvisional.TabIndex = 92
        Me.btnProvisional.Text = "Provisional"
        Me.btnProvisional.ToolTip = "Click this button to display (or hide) provisional bookings."
        '
        'btnCancelled
        '
        Me.btnCancelled.ImageOptions.ImageIndex = 2
        Me.btnCancelled.ImageOptions.ImageList = Me.ImageCollection1
        Me.btnCancelled.Location = New System.Drawing.Point(228, 6)
        Me.btnCancelled.Name = "btnCancelled"
        Me.btnCancelled.Size = New System.Drawing.Size(105, 24)
        Me.btnCancelled.TabIndex = 90
        Me.btnCancelled.Text = "Cancelled"
        Me.btnCancelled.ToolTip = "Click this button to display (or hide) cancelled bookings."
        '
        'btnConfirmed
        '
        Me.btnConfirmed.ImageOptions.ImageIndex = 1
        Me.btnConfirmed.ImageOptions.ImageList = Me.ImageCollection1
        Me.btnConfirmed.Location = New System.Drawing.Point(117, 6)
        Me.btnConfirmed.Name = "btnConfirmed"
        Me.btnConfirmed.Size = New System.Drawing.Size(105, 24)
        Me.btnConfirmed.TabIndex = 89
        Me.btnConfirmed.Text = "Confirmed"
        Me.btnConfirmed.ToolTip = "Click this button to display (or hide) confirmed bookings."
        '
        'btnBookings
        '
        Me.btnBookings.ImageOptions.ImageIndex = 0
        Me.btnBookings.ImageOptions.ImageList = Me.ImageCollection1
        Me.btnBookings.Location = New System.Drawing.Point(6, 6)
        Me.btnBookings.Name = "btnBookings"
        Me.btnBookings.Size = New System.Drawing.Size(105, 24)
    End Sub

End Class
End Namespace
