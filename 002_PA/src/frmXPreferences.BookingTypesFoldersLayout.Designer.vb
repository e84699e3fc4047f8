Namespace PA
Partial Class frmXPreferences
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.chkD3.Location = New System.Drawing.Point(325, 269)
        Me.chkD3.Name = "chkD3"
        Me.chkD3.Properties.Appearance.Options.UseTextOptions = True
        Me.chkD3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkD3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.chkD3.Properties.Caption = ""
        Me.chkD3.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.chkD3.Size = New System.Drawing.Size(94, 21)
        Me.chkD3.TabIndex = 26
        Me.chkD3.TabStop = False
        '
        'chkD4
        '
        Me.chkD4.Location = New System.Drawing.Point(425, 269)
        Me.chkD4.Name = "chkD4"
        Me.chkD4.Properties.Appearance.Options.UseTextOptions = True
        Me.chkD4.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkD4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.chkD4.Properties.Caption = ""
        Me.chkD4.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.chkD4.Size = New System.Drawing.Size(94, 21)
        Me.chkD4.TabIndex = 27
        Me.chkD4.TabStop = False
        '
        'chkD1
        '
        Me.chkD1.Location = New System.Drawing.Point(125, 269)
        Me.chkD1.Name = "chkD1"
        Me.chkD1.Properties.Appearance.Options.UseTextOptions = True
        Me.chkD1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkD1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.chkD1.Properties.Caption = ""
        Me.chkD1.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.chkD1.Size = New System.Drawing.Size(94, 21)
        Me.chkD1.TabIndex = 24
        Me.chkD1.TabStop = False
        '
        'chkE4
        '
        Me.chkE4.Location = New System.Drawing.Point(425, 239)
        Me.chkE4.Name = "chkE4"
        Me.chkE4.Properties.Appearance.Options.UseTextOptions = True
        Me.chkE4.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkE4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.chkE4.Properties.Caption = ""
        Me.chkE4.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.chkE4.Size = New System.Drawing.Size(94, 21)
        Me.chkE4.TabIndex = 23
        Me.chkE4.TabStop = False
        '
        'chkE3
        '
        Me.chkE3.Location = New System.Drawing.Point(325, 239)
        Me.chkE3.Name = "chkE3"
        Me.chkE3.Properties.Appearance.Options.UseTextOptions = True
        Me.chkE3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkE3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.chkE3.Properties.Caption = ""
        Me.chkE3.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.chkE3.Size = New System.Drawing.Size(94, 21)
        Me.chkE3.TabIndex = 22
        Me.chkE3.TabStop = False
        '
        'chkE2
        '
        Me.chkE2.Location = New System.Drawing.Point(225, 239)
        Me.chkE2.Name = "chkE2"
        Me.chkE2.Properties.Appearance.Options.UseTextOptions = True
        Me.chkE2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkE2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.chkE2.Properties.Caption = ""
        Me.chkE2.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.chkE2.Size = New System.Drawing.Size(94, 21)
        Me.chkE2.TabIndex = 21
        Me.chkE2.TabStop = False
        '
        'chkE1
        '
        Me.chkE1.Location = New System.Drawing.Point(125, 239)
        Me.chkE1.Name = "chkE1"
        Me.chkE1.Properties.Appearance.Options.UseTextOptions = True
        Me.chkE1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkE1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.chkE1.Properties.Caption = ""
        Me.chkE1.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.chkE1.Size = New System.Drawing.Size(94, 21)
        Me.chkE1.TabIndex = 20
        Me.chkE1.TabStop = False
        '
        'chkC4
        '
        Me.chkC4.Location = New System.Drawing.Point(425, 209)
        Me.chkC4.Name = "chkC4"
        Me.chkC4.Properties.Appearance.Options.UseTextOptions = True
        Me.chkC4.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkC4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.chkC4.Properties.Caption = ""
        Me.chkC4.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.chkC4.Size = New System.Drawing.Size(94, 21)
        Me.chkC4.TabIndex = 19
        Me.chkC4.TabStop = False
        '
        'chkC3
        '
        Me.chkC3.Location = New System.Drawing.Point(325, 209)
        Me.chkC3.Name = "chkC3"
        Me.chkC3.Properties.Appearance.Options.UseTextOptions = True
        Me.chkC3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkC3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.chkC3.Properties.Caption = ""
        Me.chkC3.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.chkC3.Size = New System.Drawing.Size(94, 21)
        Me.chkC3.TabIndex = 18
        Me.chkC3.TabStop = False
        '
        'chkC2
        '
        Me.chkC2.Location = New System.Drawing.Point(225, 209)
        Me.chkC2.Name = "chkC2"
        Me.chkC2.Properties.Appearance.Options.UseTextOptions = True
        Me.chkC2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkC2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.chkC2.Properties.Caption = ""
        Me.chkC2.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.chkC2.Size = New System.Drawing.Size(94, 21)
        Me.chkC2.TabIndex = 17
        Me.chkC2.TabStop = False
        '
        'chkC1
        '
        Me.chkC1.Location = New System.Drawing.Point(125, 209)
        Me.chkC1.Name = "chkC1"
        Me.chkC1.Properties.Appearance.Options.UseTextOptions = True
        Me.chkC1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkC1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.chkC1.Properties.Caption = ""
        Me.chkC1.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.chkC1.Size = New System.Drawing.Size(94, 21)
        Me.chkC1.TabIndex = 16
        Me.chkC1.TabStop = False
        '
        'chkT4
        '
        Me.chkT4.Location = New System.Drawing.Point(425, 179)
        Me.chkT4.Name = "chkT4"
        Me.chkT4.Properties.Appearance.Options.UseTextOptions = True
        Me.chkT4.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkT4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.chkT4.Properties.Caption = ""
        Me.chkT4.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.chkT4.Size = New System.Drawing.Size(94, 21)
        Me.chkT4.TabIndex = 15
        '
        'chkT3
        '
        Me.chkT3.Location = New System.Drawing.Point(325, 179)
        Me.chkT3.Name = "chkT3"
        Me.chkT3.Properties.Appearance.Options.UseTextOptions = True
        Me.chkT3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkT3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.chkT3.Properties.Caption = ""
        Me.chkT3.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.chkT3.Size = New System.Drawing.Size(94, 21)
        Me.chkT3.TabIndex = 14
        Me.chkT3.TabStop = False
        '
        'chkT1
        '
        Me.chkT1.Location = New System.Drawing.Point(125, 179)
        Me.chkT1.Name = "chkT1"
        Me.chkT1.Properties.Appearance.Options.UseTextOptions = True
        Me.chkT1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkT1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.chkT1.Properties.Caption = ""
        Me.chkT1.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.chkT1.Size = New System.Drawing.Size(94, 21)
        Me.chkT1.TabIndex = 12
        Me.chkT1.TabStop = False
        '
        'chkT2
        '
        Me.chkT2.Location = New System.Drawing.Point(225, 179)
        Me.chkT2.Name = "chkT2"
        Me.chkT2.Properties.Appearance.Options.UseTextOptions = True
        Me.chkT2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkT2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.chkT2.Properties.Caption = ""
        Me.chkT2.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.chkT2.Size = New System.Drawing.Size(94, 21)
        Me.chkT2.TabIndex = 13
        Me.chkT2.TabStop = False
        '
        'chkH4
        '
        Me.chkH4.Location = New System.Drawing.Point(425, 149)
        Me.chkH4.Name = "chkH4"
        Me.chkH4.Properties.Appearance.Options.UseTextOptions = True
        Me.chkH4.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkH4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.chkH4.Properties.Caption = ""
        Me.chkH4.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.chkH4.Size = New System.Drawing.Size(94, 21)
        Me.chkH4.TabIndex = 11
        Me.chkH4.TabStop = False
        '
        'chkH3
        '
        Me.chkH3.Location = New System.Drawing.Point(325, 149)
        Me.chkH3.Name = "chkH3"
        Me.chkH3.Properties.Appearance.Options.UseTextOptions = True
        Me.chkH3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkH3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.chkH3.Properties.Caption = ""
        Me.chkH3.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.chkH3.Size = New System.Drawing.Size(94, 21)
        Me.chkH3.TabIndex = 10
        Me.chkH3.TabStop = False
        '
        'chkH2
        '
        Me.chkH2.Location = New System.Drawing.Point(225, 149)
        Me.chkH2.Name = "chkH2"
        Me.chkH2.Properties.Appearance.Options.UseTextOptions = True
        Me.chkH2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkH2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.chkH2.Properties.Caption = ""
        Me.chkH2.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.chkH2.Size = New System.Drawing.Size(94, 21)
        Me.chkH2.TabIndex = 9
        Me.chkH2.TabStop = False
        '
        'chkH1
        '
        Me.chkH1.Location = New System.Drawing.Point(125, 149)
        Me.chkH1.Name = "chkH1"
        Me.chkH1.Properties.Appearance.Options.UseTextOptions = True
        Me.chkH1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkH1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.chkH1.Properties.Caption = ""
        Me.chkH1.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.chkH1.Size = New System.Drawing.Size(94, 21)
        Me.chkH1.TabIndex = 8
        Me.chkH1.TabStop = False
        '
        'chkG4
        '
        Me.chkG4.Location = New System.Drawing.Point(425, 119)
        Me.chkG4.Name = "chkG4"
        Me.chkG4.Properties.Appearance.Options.UseTextOptions = True
        Me.chkG4.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkG4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.chkG4.Properties.Caption = ""
        Me.chkG4.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.chkG4.Size = New System.Drawing.Size(94, 21)
        Me.chkG4.TabIndex = 7
        Me.chkG4.TabStop = False
        '
        'chkG3
        '
        Me.chkG3.Location = New System.Drawing.Point(325, 119)
        Me.chkG3.Name = "chkG3"
        Me.chkG3.Properties.Appearance.Options.UseTextOptions = True
        Me.chkG3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkG3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.chkG3.Properties.Caption = ""
        Me.chkG3.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.chkG3.Size = New System.Drawing.Size(94, 21)
        Me.chkG3.TabIndex = 6
        Me.chkG3.TabStop = False
        '
        'chkG2
        '
        Me.chkG2.Location = New System.Drawing.Point(225, 119)
        Me.chkG2.Name = "chkG2"
        Me.chkG2.Properties.Appearance.Options.UseTextOptions = True
        Me.chkG2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkG2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.chkG2.Properties.Caption = ""
        Me.chkG2.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.chkG2.Size = New System.Drawing.Size(94, 21)
        Me.chkG2.TabIndex = 5
        Me.chkG2.TabStop = False
        '
        'chkG1
        '
        Me.chkG1.Location = New System.Drawing.Point(126, 119)
        Me.chkG1.Name = "chkG1"
        Me.chkG1.Properties.Appearance.Options.UseTextOptions = True
        Me.chkG1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkG1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.chkG1.Properties.Caption = ""
        Me.chkG1.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.chkG1.Size = New System.Drawing.Size(94, 21)
        Me.chkG1.TabIndex = 4
        Me.chkG1.TabStop = False
        '
        'chkB2
        '
        Me.chkB2.Location = New System.Drawing.Point(225, 89)
        Me.chkB2.Name = "chkB2"
        Me.chkB2.Properties.Appearance.Options.UseTextOptions = True
        Me.chkB2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkB2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.chkB2.Properties.Caption = ""
        Me.chkB2.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.chkB2.Size = New System.Drawing.Size(94, 21)
        Me.chkB2.TabIndex = 1
        Me.chkB2.TabStop = False
        '
        'chkB1
        '
        Me.chkB1.Location = New System.Drawing.Point(125, 89)
        Me.chkB1.Name = "chkB1"
        Me.chkB1.Properties.Appearance.Options.UseTextOptions = True
        Me.chkB1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkB1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.chkB1.Properties.Caption = ""
        Me.chkB1.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.chkB1.Size = New System.Drawing.Size(94, 21)
        Me.chkB1.TabIndex = 0
        Me.chkB1.TabStop = False
        '
        'LabelControl70
        '
        Me.LabelControl70.Appearance.Options.UseTextOptions = True
        Me.LabelControl70.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl70.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl70.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl70.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl70.Location = New System.Drawing.Point(25, 119)
        Me.LabelControl70.Name = "LabelControl70"
        Me.LabelControl70.Size = New System.Drawing.Size(94, 21)
        Me.LabelControl70.TabIndex = 11
        Me.LabelControl70.Text = "Grooming"
        '
        'LabelControl69
        '
        Me.LabelControl69.Appearance.Options.UseTextOptions = True
        Me.LabelControl69.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl69.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl69.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl69.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl69.Location = New System.Drawing.Point(25, 149)
        Me.LabelControl69.Name = "LabelControl69"
        Me.LabelControl69.Size = New System.Drawing.Size(94, 21)
        Me.LabelControl69.TabIndex = 10
        Me.LabelControl69.Text = "Hydrotherapy"
        '
        'LabelControl68
        '
        Me.LabelControl68.Appearance.Options.UseTextOptions = True
        Me.LabelControl68.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl68.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl68.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl68.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl68.Location = New System.Drawing.Point(25, 179)
        Me.LabelControl68.Name = "LabelControl68"
        Me.LabelControl68.Size = New System.Drawing.Size(94, 21)
        Me.LabelControl68.TabIndex = 9
        Me.LabelControl68.Text = "Training"
        '
        'LabelControl67
        '
        Me.LabelControl67.Appearance.Options.UseTextOptions = True
        Me.LabelControl67.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl67.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl67.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl67.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl67.Location = New System.Drawing.Point(25, 209)
        Me.LabelControl67.Name = "LabelControl67"
        Me.LabelControl67.Size = New System.Drawing.Size(94, 21)
        Me.LabelControl67.TabIndex = 8
        Me.LabelControl67.Text = "Clubs"
        '
        'LabelControl66
        '
        Me.LabelControl66.Appearance.Options.UseTextOptions = True
        Me.LabelControl66.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl66.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl66.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl66.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl66.Location = New System.Drawing.Point(25, 239)
        Me.LabelControl66.Name = "LabelControl66"
        Me.LabelControl66.Size = New System.Drawing.Size(94, 21)
        Me.LabelControl66.TabIndex = 7
        Me.LabelControl66.Text = "Events"
        '
        'lblDayCamps
        '
        Me.lblDayCamps.Appearance.Options.UseTextOptions = True
        Me.lblDayCamps.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblDayCamps.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblDayCamps.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblDayCamps.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblDayCamps.Location = New System.Drawing.Point(25, 269)
        Me.lblDayCamps.Name = "lblDayCamps"
        Me.lblDayCamps.Size = New System.Drawing.Size(94, 21)
        Me.lblDayCamps.TabIndex = 6
        Me.lblDayCamps.Text = "Day Camps"
        '
        'LabelControl64
        '
        Me.LabelControl64.Appearance.Options.UseTextOptions = True
        Me.LabelControl64.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl64.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl64.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl64.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl64.Location = New System.Drawing.Point(25, 89)
        Me.LabelControl64.Name = "LabelControl64"
        Me.LabelControl64.Size = New System.Drawing.Size(94, 21)
        Me.LabelControl64.TabIndex = 5
        Me.LabelControl64.Text = "Boarding"
        '
        'LabelControl63
        '
        Me.LabelControl63.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl63.Appearance.Options.UseFont = True
        Me.LabelControl63.Appearance.Options.UseTextOptions = True
        Me.LabelControl63.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl63.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl63.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl63.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl63.Location = New System.Drawing.Point(125, 47)
        Me.LabelControl63.Name = "LabelControl63"
        Me.LabelControl63.Size = New System.Drawing.Size(94, 36)
        Me.LabelControl63.TabIndex = 4
        Me.LabelControl63.Text = "Enabled"
        '
        'LabelControl62
        '
        Me.LabelControl62.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl62.Appearance.Options.UseFont = True
        Me.LabelControl62.Appearance.Options.UseTextOptions = True
        Me.LabelControl62.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl62.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl62.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl62.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl62.Location = New System.Drawing.Point(225, 47)
        Me.LabelControl62.Name = "LabelControl62"
        Me.LabelControl62.Size = New System.Drawing.Size(94, 36)
        Me.LabelControl62.TabIndex = 3
        Me.LabelControl62.Text = "Show in Availability"
        '
        'LabelControl61
        '
        Me.LabelControl61.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl61.Appearance.Options.UseFont = True
        Me.LabelControl61.Appearance.Options.UseTextOptions = True
        Me.LabelControl61.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl61.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl61.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl61.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl61.Location = New System.Drawing.Point(325, 47)
        Me.LabelControl61.Name = "LabelControl61"
        Me.LabelControl61.Size = New System.Drawing.Size(94, 36)
        Me.LabelControl61.TabIndex = 2
        Me.LabelControl61.Text = "Show in Check-In"
        '
        'LabelControl60
        '
        Me.LabelControl60.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl60.Appearance.Options.UseFont = True
        Me.LabelControl60.Appearance.Options.UseTextOptions = True
        Me.LabelControl60.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl60.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl60.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl60.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl60.Location = New System.Drawing.Point(425, 47)
        Me.LabelControl60.Name = "LabelControl60"
        Me.LabelControl60.Size = New System.Drawing.Size(94, 36)
        Me.LabelControl60.TabIndex = 1
        Me.LabelControl60.Text = "Show in Check-Out"
        '
        'LabelControl59
        '
        Me.LabelControl59.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl59.Appearance.Options.UseFont = True
        Me.LabelControl59.Appearance.Options.UseTextOptions = True
        Me.LabelControl59.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl59.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl59.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl59.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl59.Location = New System.Drawing.Point(25, 47)
        Me.LabelControl59.Name = "LabelControl59"
        Me.LabelControl59.Size = New System.Drawing.Size(94, 36)
        Me.LabelControl59.TabIndex = 0
        Me.LabelControl59.Text = "Booking Types"
        '
        'sfFolders
        '
        Me.sfFolders.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sfFolders.AppearanceCaption.Options.UseFont = True
        Me.sfFolders.Controls.Add(Me.btnBrowseRunMap)
        Me.sfFolders.Controls.Add(Me.txtRunMapFolder)
        Me.sfFolders.Controls.Add(Me.LabelControl182)
        Me.sfFolders.Controls.Add(Me.btnBrowseLogos)
        Me.sfFolders.Controls.Add(Me.txtLogosFolder)
        Me.sfFolders.Controls.Add(Me.LabelControl181)
        Me.sfFolders.Controls.Add(Me.btnBrowsePhotos)
        Me.sfFolders.Controls.Add(Me.txtPhotosFolder)
        Me.sfFolders.Controls.Add(Me.LabelControl180)
        Me.sfFolders.Controls.Add(Me.btnBrowseDocs)
        Me.sfFolders.Controls.Add(Me.txtDocsFolder)
        Me.sfFolders.Controls.Add(Me.LabelControl179)
        Me.sfFolders.Controls.Add(Me.btnBrowseReports)
        Me.sfFolders.Controls.Add(Me.txtReportsFolder)
        Me.sfFolders.Controls.Add(Me.LabelControl178)
        Me.sfFolders.Controls.Add(Me.btnBrowseEmails)
        Me.sfFolders.Controls.Add(Me.txtEmailFolder)
        Me.sfFolders.Controls.Add(Me.LabelControl177)
        Me.sfFolders.Controls.Add(Me.btnBrowseBackups)
        Me.sfFolders.Controls.Add(Me.txtBackupsFolder)
        Me.sfFolders.Controls.Add(Me.LabelControl176)
        Me.sfFolders.Controls.Add(Me.txtDebugFolder)
        Me.sfFolders.Controls.Add(Me.LabelControl175)
        Me.sfFolders.Controls.Add(Me.txtTempFolder)
        Me.sfFolders.Controls.Add(Me.LabelControl174)
        Me.sfFolders.Controls.Add(Me.txtSystemFolder)
        Me.sfFolders.Controls.Add(Me.LabelControl165)
        Me.sfFolders.Controls.Add(Me.txtDataFolder)
        Me.sfFolders.Controls.Add(Me.LabelControl164)
        Me.sfFolders.Controls.Add(Me.btnBrowseArchive)
        Me.sfFolders.Controls.Add(Me.txtArchiveFolder)
        Me.sfFolders.Controls.Add(Me.LabelControl42)
        Me.sfFolders.Location = New System.Drawing.Point(144, 5)
        Me.sfFolders.Name = "sfFolders"
        Me.sfFolders.Size = New System.Drawing.Size(628, 388)
        Me.sfFolders.TabIndex = 102
        Me.sfFolders.Text = "Folders"
        '
        'btnBrowseRunMap
        '
        Me.btnBrowseRunMap.Location = New System.Drawing.Point(528, 280)
        Me.btnBrowseRunMap.Name = "btnBrowseRunMap"
        Me.btnBrowseRunMap.Size = New System.Drawing.Size(65, 20)
        Me.btnBrowseRunMap.TabIndex = 144
        Me.btnBrowseRunMap.Text = "Browse ..."
        '
        'txtRunMapFolder
        '
        Me.txtRunMapFolder.Location = New System.Drawing.Point(162, 280)
        Me.txtRunMapFolder.Name = "txtRunMapFolder"
        Me.txtRunMapFolder.Size = New System.Drawing.Size(357, 20)
        Me.txtRunMapFolder.TabIndex = 143
        '
        'LabelControl182
        '
        Me.LabelControl182.Location = New System.Drawing.Point(34, 285)
        Me.LabelControl182.Name = "LabelControl182"
        Me.LabelControl182.Size = New System.Drawing.Size(78, 13)
        Me.LabelControl182.TabIndex = 142
        Me.LabelControl182.Text = "Run Map images"
        '
        'btnBrowseLogos
        '
        Me.btnBrowseLogos.Location = New System.Drawing.Point(528, 256)
        Me.btnBrowseLogos.Name = "btnBrowseLogos"
        Me.btnBrowseLogos.Size = New System.Drawing.Size(65, 20)
        Me.btnBrowseLogos.TabIndex = 141
        Me.btnBrowseLogos.Text = "Browse ..."
        '
        'txtLogosFolder
        '
        Me.txtLogosFolder.Location = New System.Drawing.Point(162, 255)
        Me.txtLogosFolder.Name = "txtLogosFolder"
        Me.txtLogosFolder.Size = New System.Drawing.Size(357, 20)
        Me.txtLogosFolder.TabIndex = 140
        '
        'LabelControl181
        '
        Me.LabelControl181.Location = New System.Drawing.Point(34, 260)
        Me.LabelControl181.Name = "LabelControl181"
        Me.LabelControl181.Size = New System.Drawing.Size(61, 13)
        Me.LabelControl181.TabIndex = 139
        Me.LabelControl181.Text = "Report logos"
        '
        'btnBrowsePhotos
        '
        Me.btnBrowsePhotos.Location = New System.Drawing.Point(529, 230)
        Me.btnBrowsePhotos.Name = "btnBrowsePhotos"
        Me.btnBrowsePhotos.Size = New System.Drawing.Size(65, 20)
        Me.btnBrowsePhotos.TabIndex = 138
        Me.btnBrowsePhotos.Text = "Browse ..."
        '
        'txtPhotosFolder
        '
        Me.txtPhotosFolder.Location = New System.Drawing.Point(162, 230)
        Me.txtPhotosFolder.Name = "txtPhotosFolder"
        Me.txtPhotosFolder.Size = New System.Drawing.Size(357, 20)
        Me.txtPhotosFolder.TabIndex = 137
        '
        'LabelControl180
        '
        Me.LabelControl180.Location = New System.Drawing.Point(34, 235)
        Me.LabelControl180.Name = "LabelControl180"
        Me.LabelControl180.Size = New System.Drawing.Size(52, 13)
        Me.LabelControl180.TabIndex = 136
        Me.LabelControl180.Text = "Pet photos"
        '
        'btnBrowseDocs
        '
        Me.btnBrowseDocs.Location = New System.Drawing.Point(528, 205)
        Me.btnBrowseDocs.Name = "btnBrowseDocs"
        Me.btnBrowseDocs.Size = New System.Drawing.Size(65, 20)
        Me.btnBrowseDocs.TabIndex = 135
        Me.btnBrowseDocs.Text = "Browse ..."
        '
        'txtDocsFolder
        '
        Me.txtDocsFolder.Location = New System.Drawing.Point(162, 205)
        Me.txtDocsFolder.Name = "txtDocsFolder"
        Me.txtDocsFolder.Size = New System.Drawing.Size(357, 20)
        Me.txtDocsFolder.TabIndex = 134
        '
        'LabelControl179
        '
        Me.LabelControl179.Location = New System.Drawing.Point(34, 210)
        Me.LabelControl179.Name = "LabelControl179"
        Me.LabelControl179.Size = New System.Drawing.Size(95, 13)
        Me.LabelControl179.TabIndex = 133
        Me.LabelControl179.Text = "Customer/Pet docs."
        '
        'btnBrowseReports
        '
        Me.btnBrowseReports.Location = New System.Drawing.Point(528, 180)
        Me.btnBrowseReports.Name = "btnBrowseReports"
        Me.btnBrowseReports.Size = New System.Drawing.Size(65, 20)
        Me.btnBrowseReports.TabIndex = 132
        Me.btnBrowseReports.Text = "Browse ..."
        '
        'txtReportsFolder
        '
        Me.txtReportsFolder.Location = New System.Drawing.Point(162, 180)
        Me.txtReportsFolder.Name = "txtReportsFolder"
        Me.txtReportsFolder.Size = New System.Drawing.Size(357, 20)
        Me.txtReportsFolder.TabIndex = 131
        '
        'LabelControl178
        '
        Me.LabelControl178.Location = New System.Drawing.Point(34, 185)
        Me.LabelControl178.Name = "LabelControl178"
        Me.LabelControl178.Size = New System.Drawing.Size(103, 13)
        Me.LabelControl178.TabIndex = 130
        Me.LabelControl178.Text = "RTF / Custom reports"
        '
        'btnBrowseEmails
        '
        Me.btnBrowseEmails.Location = New System.Drawing.Point(529, 155)
        Me.btnBrowseEmails.Name = "btnBrowseEmails"
        Me.btnBrowseEmails.Size = New System.Drawing.Size(65, 20)
        Me.btnBrowseEmails.TabIndex = 129
        Me.btnBrowseEmails.Text = "Browse ..."
        '
        'txtEmailFolder
        '
        Me.txtEmailFolder.Location = New System.Drawing.Point(162, 155)
        Me.txtEmailFolder.Name = "txtEmailFolder"
        Me.txtEmailFolder.Size = New System.Drawing.Size(357, 20)
        Me.txtEmailFolder.TabIndex = 128
        '
        'LabelControl177
        '
        Me.LabelControl177.Location = New System.Drawing.Point(34, 160)
        Me.LabelControl177.Name = "LabelControl177"
        Me.LabelControl177.Size = New System.Drawing.Size(87, 13)
        Me.LabelControl177.TabIndex = 127
        Me.LabelControl177.Text = "Email attachments"
        '
        'btnBrowseBackups
        '
        Me.btnBrowseBackups.Location = New System.Drawing.Point(528, 130)
        Me.btnBrowseBackups.Name = "btnBrowseBackups"
        Me.btnBrowseBackups.Size = New System.Drawing.Size(65, 20)
        Me.btnBrowseBackups.TabIndex = 126
        Me.btnBrowseBackups.Text = "Browse ..."
        '
        'txtBackupsFolder
        '
        Me.txtBackupsFolder.Location = New System.Drawing.Point(162, 130)
        Me.txtBackupsFolder.Name = "txtBackupsFolder"
        Me.txtBackupsFolder.Size = New System.Drawing.Size(357, 20)
        Me.txtBackupsFolder.TabIndex = 125
        '
        'LabelControl176
        '
        Me.LabelControl176.Location = New System.Drawing.Point(34, 135)
        Me.LabelControl176.Name = "LabelControl176"
        Me.LabelControl176.Size = New System.Drawing.Size(88, 13)
        Me.LabelControl176.TabIndex = 124
        Me.LabelControl176.Text = "Database backups"
        '
        'txtDebugFolder
        '
        Me.txtDebugFolder.Enabled = False
        Me.txtDebugFolder.Location = New System.Drawing.Point(162, 105)
        Me.txtDebugFolder.Name = "txtDebugFolder"
        Me.txtDebugFolder.Size = New System.Drawing.Size(357, 20)
        Me.txtDebugFolder.TabIndex = 122
        '
        'LabelControl175
        '
        Me.LabelControl175.Location = New System.Drawing.Point(34, 110)
        Me.LabelControl175.Name = "LabelControl175"
        Me.LabelControl175.Size = New System.Drawing.Size(53, 13)
        Me.LabelControl175.TabIndex = 121
        Me.LabelControl175.Text = "Debug files"
        '
        'txtTempFolder
        '
        Me.txtTempFolder.Enabled = False
        Me.txtTempFolder.Location = New System.Drawing.Point(162, 80)
        Me.txtTempFolder.Name = "txtTempFolder"
        Me.txtTempFolder.Size = New System.Drawing.Size(357, 20)
        Me.txtTempFolder.TabIndex = 119
        '
        'LabelControl174
        '
        Me.LabelControl174.Location = New System.Drawing.Point(34, 85)
        Me.LabelControl174.Name = "LabelControl174"
        Me.LabelControl174.Size = New System.Drawing.Size(74, 13)
        Me.LabelControl174.TabIndex = 118
        Me.LabelControl174.Text = "Temporary files"
        '
        'txtSystemFolder
        '
        Me.txtSystemFolder.Enabled = False
        Me.txtSystemFolder.Location = New System.Drawing.Point(162, 30)
        Me.txtSystemFolder.Name = "txtSystemFolder"
        Me.txtSystemFolder.Size = New System.Drawing.Size(357, 20)
        Me.txtSystemFolder.TabIndex = 116
        '
        'LabelControl165
        '
        Me.LabelControl165.Location = New System.Drawing.Point(34, 35)
        Me.LabelControl165.Name = "LabelControl165"
        Me.LabelControl165.Size = New System.Drawing.Size(120, 13)
        Me.LabelControl165.TabIndex = 115
        Me.LabelControl165.Text = "Installation / System files"
        '
        'txtDataFolder
        '
        Me.txtDataFolder.Enabled = False
        Me.txtDataFolder.Location = New System.Drawing.Point(162, 55)
        Me.txtDataFolder.Name = "txtDataFolder"
        Me.txtDataFolder.Size = New System.Drawing.Size(357, 20)
        Me.txtDataFolder.TabIndex = 113
        '
        'LabelControl164
        '
        Me.LabelControl164.Location = New System.Drawing.Point(34, 60)
        Me.LabelControl164.Name = "LabelControl164"
        Me.LabelControl164.Size = New System.Drawing.Size(87, 13)
        Me.LabelControl164.TabIndex = 112
        Me.LabelControl164.Text = "Configuration files"
        '
        'btnBrowseArchive
        '
        Me.btnBrowseArchive.Location = New System.Drawing.Point(528, 305)
        Me.btnBrowseArchive.Name = "btnBrowseArchive"
        Me.btnBrowseArchive.Size = New System.Drawing.Size(65, 20)
        Me.btnBrowseArchive.TabIndex = 108
        Me.btnBrowseArchive.Text = "Browse ..."
        '
        'txtArchiveFolder
        '
        Me.txtArchiveFolder.Location = New System.Drawing.Point(162, 305)
        Me.txtArchiveFolder.Name = "txtArchiveFolder"
        Me.txtArchiveFolder.Size = New System.Drawing.Size(357, 20)
        Me.txtArchiveFolder.TabIndex = 107
        '
        'LabelControl42
        '
        Me.LabelControl42.Location = New System.Drawing.Point(34, 310)
        Me.LabelControl42.Name = "LabelControl42"
        Me.LabelControl42.Size = New System.Drawing.Size(89, 13)
        Me.LabelControl42.TabIndex = 106
        Me.LabelControl42.Text = "Archive databases"
        '
        'sfSMS
        '
        Me.sfSMS.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sfSMS.AppearanceCaption.Options.UseFont = True
        Me.sfSMS.Controls.Add(Me.LabelControl206)
        Me.sfSMS.Controls.Add(Me.chkSMSAutoSend)
        Me.sfSMS.Controls.Add(Me.txtSMSAutoSendPC)
        Me.sfSMS.Controls.Add(Me.LabelControl51)
        Me.sfSMS.Controls.Add(Me.LabelControl71)
        Me.sfSMS.Controls.Add(Me.txtSMSCountry)
        Me.sfSMS.Controls.Add(Me.LabelControl58)
        Me.sfSMS.Controls.Add(Me.txtSMSSenderID)
        Me.sfSMS.Controls.Add(Me.LabelControl40)
        Me.sfSMS.Controls.Add(Me.HyperLinkEdit1)
        Me.sfSMS.Controls.Add(Me.LabelControl57)
        Me.sfSMS.Controls.Add(Me.LabelControl56)
        Me.sfSMS.Controls.Add(Me.LabelControl55)
        Me.sfSMS.Controls.Add(Me.LabelControl54)
        Me.sfSMS.Controls.Add(Me.chkSMS)
        Me.sfSMS.Controls.Add(Me.txtSMSAPIID)
        Me.sfSMS.Controls.Add(Me.LabelControl52)
        Me.sfSMS.Location = New System.Drawing.Point(144, 5)
        Me.sfSMS.Name = "sfSMS"
        Me.sfSMS.Size = New System.Drawing.Size(628, 388)
        Me.sfSMS.TabIndex = 93
        Me.sfSMS.Text = "SMS Messaging"
        '
        'LabelControl206
        '
        Me.LabelControl206.Location = New System.Drawing.Point(30, 227)
        Me.LabelControl206.Name = "LabelControl206"
        Me.LabelControl206.Size = New System.Drawing.Size(89, 13)
        Me.LabelControl206.TabIndex = 107
        Me.LabelControl206.Text = "SMS Auto Send PC"
        '
        'chkSMSAutoSend
        '
        Me.chkSMSAutoSend.Location = New System.Drawing.Point(124, 224)
        Me.chkSMSAutoSend.Name = "chkSMSAutoSend"
        Me.chkSMSAutoSend.Properties.Caption = ""
        Me.chkSMSAutoSend.Size = New System.Drawing.Size(31, 19)
        Me.chkSMSAutoSend.TabIndex = 105
        Me.chkSMSAutoSend.ToolTip = "Tick this box for this PC to act as the server that syncs the database with the we" &
    "b server."
        '
        'txtSMSAutoSendPC
        '
        Me.txtSMSAutoSendPC.Location = New System.Drawing.Point(166, 223)
        Me.txtSMSAutoSendPC.Name = "txtSMSAutoSendPC"
        Me.txtSMSAutoSendPC.Properties.ReadOnly = True
        Me.txtSMSAutoSendPC.Size = New System.Drawing.Size(122, 20)
        Me.txtSMSAutoSendPC.TabIndex = 106
        '
        'LabelControl51
        '
        Me.LabelControl51.Appearance.Options.UseTextOptions = True
        Me.LabelControl51.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl51.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl51.Location = New System.Drawing.Point(185, 335)
        Me.LabelControl51.Name = "LabelControl51"
        Me.LabelControl51.Size = New System.Drawing.Size(72, 13)
        Me.LabelControl51.TabIndex = 22
        Me.LabelControl51.Text = "eg. 44 (for UK)"
        '
        'LabelControl71
        '
        Me.LabelControl71.Location = New System.Drawing.Point(53, 337)
        Me.LabelControl71.Name = "LabelControl71"
        Me.LabelControl71.Size = New System.Drawing.Size(67, 13)
        Me.LabelControl71.TabIndex = 21
        Me.LabelControl71.Text = "Country Code"
        '
        'txtSMSCountry
        '
        Me.txtSMSCountry.Location = New System.Drawing.Point(126, 334)
        Me.txtSMSCountry.Name = "txtSMSCountry"
        Me.txtSMSCountry.Size = New System.Drawing.Size(50, 20)
        Me.txtSMSCountry.TabIndex = 20
        '
        'LabelControl58
        '
        Me.LabelControl58.Appearance.Options.UseTextOptions = True
        Me.LabelControl58.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl58.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl58.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl58.Location = New System.Drawing.Point(9, 260)
        Me.LabelControl58.Name = "LabelControl58"
    End Sub
End Class
End Namespace
