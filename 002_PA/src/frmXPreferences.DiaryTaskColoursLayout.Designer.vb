Namespace PA
Partial Class frmXPreferences
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.colBgMaleNeut.Name = "colBgMaleNeut"
        Me.colBgMaleNeut.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colBgMaleNeut.Size = New System.Drawing.Size(46, 20)
        Me.colBgMaleNeut.TabIndex = 4
        '
        'colFgFemale
        '
        Me.colFgFemale.EditValue = System.Drawing.Color.Empty
        Me.colFgFemale.Location = New System.Drawing.Point(126, 98)
        Me.colFgFemale.Name = "colFgFemale"
        Me.colFgFemale.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colFgFemale.Size = New System.Drawing.Size(46, 20)
        Me.colFgFemale.TabIndex = 5
        '
        'colFgFemaleInSeason
        '
        Me.colFgFemaleInSeason.EditValue = System.Drawing.Color.Empty
        Me.colFgFemaleInSeason.Location = New System.Drawing.Point(126, 150)
        Me.colFgFemaleInSeason.Name = "colFgFemaleInSeason"
        Me.colFgFemaleInSeason.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colFgFemaleInSeason.Size = New System.Drawing.Size(46, 20)
        Me.colFgFemaleInSeason.TabIndex = 9
        '
        'colBgFemale
        '
        Me.colBgFemale.EditValue = System.Drawing.Color.Empty
        Me.colBgFemale.Location = New System.Drawing.Point(227, 99)
        Me.colBgFemale.Name = "colBgFemale"
        Me.colBgFemale.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colBgFemale.Size = New System.Drawing.Size(46, 20)
        Me.colBgFemale.TabIndex = 6
        '
        'colBgFemaleSpey
        '
        Me.colBgFemaleSpey.EditValue = System.Drawing.Color.Empty
        Me.colBgFemaleSpey.Location = New System.Drawing.Point(227, 126)
        Me.colBgFemaleSpey.Name = "colBgFemaleSpey"
        Me.colBgFemaleSpey.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colBgFemaleSpey.Size = New System.Drawing.Size(46, 20)
        Me.colBgFemaleSpey.TabIndex = 8
        '
        'colFgFemaleSpey
        '
        Me.colFgFemaleSpey.EditValue = System.Drawing.Color.Empty
        Me.colFgFemaleSpey.Location = New System.Drawing.Point(126, 124)
        Me.colFgFemaleSpey.Name = "colFgFemaleSpey"
        Me.colFgFemaleSpey.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colFgFemaleSpey.Size = New System.Drawing.Size(46, 20)
        Me.colFgFemaleSpey.TabIndex = 7
        '
        'diary
        '
        Me.diary.Controls.Add(Me.lblWalk)
        Me.diary.Controls.Add(Me.LabelControl209)
        Me.diary.Controls.Add(Me.colFgWalking)
        Me.diary.Controls.Add(Me.colBgWalking)
        Me.diary.Controls.Add(Me.lblDaycamp)
        Me.diary.Controls.Add(Me.lblHydro)
        Me.diary.Controls.Add(Me.lblGroom)
        Me.diary.Controls.Add(Me.LabelControl99)
        Me.diary.Controls.Add(Me.colFgGroom)
        Me.diary.Controls.Add(Me.LabelControl101)
        Me.diary.Controls.Add(Me.LabelControl102)
        Me.diary.Controls.Add(Me.LabelControl103)
        Me.diary.Controls.Add(Me.LabelControl104)
        Me.diary.Controls.Add(Me.colBgGroom)
        Me.diary.Controls.Add(Me.colFgHydro)
        Me.diary.Controls.Add(Me.colBgHydro)
        Me.diary.Controls.Add(Me.colFgDaycamp)
        Me.diary.Controls.Add(Me.colBgDaycamp)
        Me.diary.Name = "diary"
        Me.diary.Size = New System.Drawing.Size(446, 331)
        Me.diary.Text = "Diary"
        '
        'lblWalk
        '
        Me.lblWalk.Appearance.Options.UseTextOptions = True
        Me.lblWalk.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblWalk.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblWalk.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblWalk.Location = New System.Drawing.Point(331, 125)
        Me.lblWalk.Name = "lblWalk"
        Me.lblWalk.Size = New System.Drawing.Size(80, 17)
        Me.lblWalk.TabIndex = 49
        Me.lblWalk.Text = "Example"
        '
        'LabelControl209
        '
        Me.LabelControl209.Location = New System.Drawing.Point(79, 127)
        Me.LabelControl209.Name = "LabelControl209"
        Me.LabelControl209.Size = New System.Drawing.Size(37, 13)
        Me.LabelControl209.TabIndex = 48
        Me.LabelControl209.Text = "Walking"
        '
        'colFgWalking
        '
        Me.colFgWalking.EditValue = System.Drawing.Color.Empty
        Me.colFgWalking.Location = New System.Drawing.Point(126, 123)
        Me.colFgWalking.Name = "colFgWalking"
        Me.colFgWalking.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colFgWalking.Size = New System.Drawing.Size(46, 20)
        Me.colFgWalking.TabIndex = 46
        '
        'colBgWalking
        '
        Me.colBgWalking.EditValue = System.Drawing.Color.Empty
        Me.colBgWalking.Location = New System.Drawing.Point(227, 123)
        Me.colBgWalking.Name = "colBgWalking"
        Me.colBgWalking.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colBgWalking.Size = New System.Drawing.Size(46, 20)
        Me.colBgWalking.TabIndex = 47
        '
        'lblDaycamp
        '
        Me.lblDaycamp.Appearance.Options.UseTextOptions = True
        Me.lblDaycamp.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblDaycamp.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblDaycamp.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblDaycamp.Location = New System.Drawing.Point(331, 99)
        Me.lblDaycamp.Name = "lblDaycamp"
        Me.lblDaycamp.Size = New System.Drawing.Size(80, 17)
        Me.lblDaycamp.TabIndex = 44
        Me.lblDaycamp.Text = "Example"
        '
        'lblHydro
        '
        Me.lblHydro.Appearance.Options.UseTextOptions = True
        Me.lblHydro.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblHydro.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblHydro.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblHydro.Location = New System.Drawing.Point(331, 73)
        Me.lblHydro.Name = "lblHydro"
        Me.lblHydro.Size = New System.Drawing.Size(80, 17)
        Me.lblHydro.TabIndex = 43
        Me.lblHydro.Text = "Example"
        '
        'lblGroom
        '
        Me.lblGroom.Appearance.Options.UseTextOptions = True
        Me.lblGroom.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblGroom.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblGroom.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblGroom.Location = New System.Drawing.Point(331, 47)
        Me.lblGroom.Name = "lblGroom"
        Me.lblGroom.Size = New System.Drawing.Size(80, 17)
        Me.lblGroom.TabIndex = 42
        Me.lblGroom.Text = "Example"
        '
        'LabelControl99
        '
        Me.LabelControl99.Location = New System.Drawing.Point(126, 27)
        Me.LabelControl99.Name = "LabelControl99"
        Me.LabelControl99.Size = New System.Drawing.Size(56, 13)
        Me.LabelControl99.TabIndex = 28
        Me.LabelControl99.Text = "Foreground"
        '
        'colFgGroom
        '
        Me.colFgGroom.EditValue = System.Drawing.Color.Empty
        Me.colFgGroom.Location = New System.Drawing.Point(126, 45)
        Me.colFgGroom.Name = "colFgGroom"
        Me.colFgGroom.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colFgGroom.Size = New System.Drawing.Size(46, 20)
        Me.colFgGroom.TabIndex = 1
        '
        'LabelControl101
        '
        Me.LabelControl101.Location = New System.Drawing.Point(71, 49)
        Me.LabelControl101.Name = "LabelControl101"
        Me.LabelControl101.Size = New System.Drawing.Size(45, 13)
        Me.LabelControl101.TabIndex = 30
        Me.LabelControl101.Text = "Grooming"
        '
        'LabelControl102
        '
        Me.LabelControl102.Location = New System.Drawing.Point(67, 101)
        Me.LabelControl102.Name = "LabelControl102"
        Me.LabelControl102.Size = New System.Drawing.Size(49, 13)
        Me.LabelControl102.TabIndex = 40
        Me.LabelControl102.Text = "Day Camp"
        '
        'LabelControl103
        '
        Me.LabelControl103.Location = New System.Drawing.Point(227, 27)
        Me.LabelControl103.Name = "LabelControl103"
        Me.LabelControl103.Size = New System.Drawing.Size(56, 13)
        Me.LabelControl103.TabIndex = 31
        Me.LabelControl103.Text = "Background"
        '
        'LabelControl104
        '
        Me.LabelControl104.Location = New System.Drawing.Point(49, 75)
        Me.LabelControl104.Name = "LabelControl104"
        Me.LabelControl104.Size = New System.Drawing.Size(67, 13)
        Me.LabelControl104.TabIndex = 39
        Me.LabelControl104.Text = "Hydrotherapy"
        '
        'colBgGroom
        '
        Me.colBgGroom.EditValue = System.Drawing.Color.Empty
        Me.colBgGroom.Location = New System.Drawing.Point(227, 45)
        Me.colBgGroom.Name = "colBgGroom"
        Me.colBgGroom.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colBgGroom.Size = New System.Drawing.Size(46, 20)
        Me.colBgGroom.TabIndex = 2
        '
        'colFgHydro
        '
        Me.colFgHydro.EditValue = System.Drawing.Color.Empty
        Me.colFgHydro.Location = New System.Drawing.Point(126, 71)
        Me.colFgHydro.Name = "colFgHydro"
        Me.colFgHydro.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colFgHydro.Size = New System.Drawing.Size(46, 20)
        Me.colFgHydro.TabIndex = 3
        '
        'colBgHydro
        '
        Me.colBgHydro.EditValue = System.Drawing.Color.Empty
        Me.colBgHydro.Location = New System.Drawing.Point(227, 71)
        Me.colBgHydro.Name = "colBgHydro"
        Me.colBgHydro.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colBgHydro.Size = New System.Drawing.Size(46, 20)
        Me.colBgHydro.TabIndex = 4
        '
        'colFgDaycamp
        '
        Me.colFgDaycamp.EditValue = System.Drawing.Color.Empty
        Me.colFgDaycamp.Location = New System.Drawing.Point(126, 97)
        Me.colFgDaycamp.Name = "colFgDaycamp"
        Me.colFgDaycamp.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colFgDaycamp.Size = New System.Drawing.Size(46, 20)
        Me.colFgDaycamp.TabIndex = 5
        '
        'colBgDaycamp
        '
        Me.colBgDaycamp.EditValue = System.Drawing.Color.Empty
        Me.colBgDaycamp.Location = New System.Drawing.Point(227, 97)
        Me.colBgDaycamp.Name = "colBgDaycamp"
        Me.colBgDaycamp.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colBgDaycamp.Size = New System.Drawing.Size(46, 20)
        Me.colBgDaycamp.TabIndex = 6
        '
        'tasks
        '
        Me.tasks.Controls.Add(Me.TextEdit2)
        Me.tasks.Controls.Add(Me.lblTaskDropoff)
        Me.tasks.Controls.Add(Me.colTaskDropoff)
        Me.tasks.Controls.Add(Me.TextEdit1)
        Me.tasks.Controls.Add(Me.lblTaskPickup)
        Me.tasks.Controls.Add(Me.colTaskPickup)
        Me.tasks.Controls.Add(Me.TextEdit9)
        Me.tasks.Controls.Add(Me.LabelControl129)
        Me.tasks.Controls.Add(Me.txtTask8)
        Me.tasks.Controls.Add(Me.chkTask8)
        Me.tasks.Controls.Add(Me.txtTask7)
        Me.tasks.Controls.Add(Me.chkTask7)
        Me.tasks.Controls.Add(Me.txtTask6)
        Me.tasks.Controls.Add(Me.chkTask6)
        Me.tasks.Controls.Add(Me.txtTask5)
        Me.tasks.Controls.Add(Me.chkTask5)
        Me.tasks.Controls.Add(Me.txtTask4)
        Me.tasks.Controls.Add(Me.chkTask4)
        Me.tasks.Controls.Add(Me.txtTask3)
        Me.tasks.Controls.Add(Me.chkTask3)
        Me.tasks.Controls.Add(Me.txtTask2)
        Me.tasks.Controls.Add(Me.chkTask2)
        Me.tasks.Controls.Add(Me.txtTask1)
        Me.tasks.Controls.Add(Me.chkTask1)
        Me.tasks.Controls.Add(Me.lblTask8)
        Me.tasks.Controls.Add(Me.colTask8)
        Me.tasks.Controls.Add(Me.lblTask7)
        Me.tasks.Controls.Add(Me.colTask7)
        Me.tasks.Controls.Add(Me.lblTask6)
        Me.tasks.Controls.Add(Me.colTask6)
        Me.tasks.Controls.Add(Me.lblTask5)
        Me.tasks.Controls.Add(Me.colTask5)
        Me.tasks.Controls.Add(Me.lblTask4)
        Me.tasks.Controls.Add(Me.colTask4)
        Me.tasks.Controls.Add(Me.lblTask3)
        Me.tasks.Controls.Add(Me.colTask3)
        Me.tasks.Controls.Add(Me.lblTask2)
        Me.tasks.Controls.Add(Me.colTask2)
        Me.tasks.Controls.Add(Me.lblTask1)
        Me.tasks.Controls.Add(Me.colTask1)
        Me.tasks.Controls.Add(Me.lblTaskDone)
        Me.tasks.Controls.Add(Me.colTaskDone)
        Me.tasks.Name = "tasks"
        Me.tasks.Size = New System.Drawing.Size(446, 331)
        Me.tasks.Text = "Tasks"
        '
        'TextEdit2
        '
        Me.TextEdit2.EditValue = "Dropoff"
        Me.TextEdit2.Enabled = False
        Me.TextEdit2.Location = New System.Drawing.Point(178, 46)
        Me.TextEdit2.Name = "TextEdit2"
        Me.TextEdit2.Properties.MaxLength = 30
        Me.TextEdit2.Size = New System.Drawing.Size(128, 20)
        Me.TextEdit2.TabIndex = 101
        '
        'lblTaskDropoff
        '
        Me.lblTaskDropoff.Appearance.Options.UseTextOptions = True
        Me.lblTaskDropoff.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblTaskDropoff.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTaskDropoff.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblTaskDropoff.Location = New System.Drawing.Point(331, 47)
        Me.lblTaskDropoff.Name = "lblTaskDropoff"
        Me.lblTaskDropoff.Size = New System.Drawing.Size(80, 17)
        Me.lblTaskDropoff.TabIndex = 100
        Me.lblTaskDropoff.Text = "Example"
        '
        'colTaskDropoff
        '
        Me.colTaskDropoff.EditValue = System.Drawing.Color.Empty
        Me.colTaskDropoff.Location = New System.Drawing.Point(126, 46)
        Me.colTaskDropoff.Name = "colTaskDropoff"
        Me.colTaskDropoff.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colTaskDropoff.Size = New System.Drawing.Size(46, 20)
        Me.colTaskDropoff.TabIndex = 99
        '
        'TextEdit1
        '
        Me.TextEdit1.EditValue = "Pickup"
        Me.TextEdit1.Enabled = False
        Me.TextEdit1.Location = New System.Drawing.Point(178, 20)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.MaxLength = 30
        Me.TextEdit1.Size = New System.Drawing.Size(128, 20)
        Me.TextEdit1.TabIndex = 98
        '
        'lblTaskPickup
        '
        Me.lblTaskPickup.Appearance.Options.UseTextOptions = True
        Me.lblTaskPickup.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblTaskPickup.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTaskPickup.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblTaskPickup.Location = New System.Drawing.Point(331, 21)
        Me.lblTaskPickup.Name = "lblTaskPickup"
        Me.lblTaskPickup.Size = New System.Drawing.Size(80, 17)
        Me.lblTaskPickup.TabIndex = 97
        Me.lblTaskPickup.Text = "Example"
        '
        'colTaskPickup
        '
        Me.colTaskPickup.EditValue = System.Drawing.Color.Empty
        Me.colTaskPickup.Location = New System.Drawing.Point(126, 20)
        Me.colTaskPickup.Name = "colTaskPickup"
        Me.colTaskPickup.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colTaskPickup.Size = New System.Drawing.Size(46, 20)
        Me.colTaskPickup.TabIndex = 96
        '
        'TextEdit9
        '
        Me.TextEdit9.EditValue = "Task Done"
        Me.TextEdit9.Enabled = False
        Me.TextEdit9.Location = New System.Drawing.Point(178, 72)
        Me.TextEdit9.Name = "TextEdit9"
        Me.TextEdit9.Properties.MaxLength = 30
        Me.TextEdit9.Size = New System.Drawing.Size(128, 20)
        Me.TextEdit9.TabIndex = 95
        '
        'LabelControl129
        '
        Me.LabelControl129.Location = New System.Drawing.Point(19, 315)
        Me.LabelControl129.Name = "LabelControl129"
        Me.LabelControl129.Size = New System.Drawing.Size(407, 13)
        Me.LabelControl129.TabIndex = 94
        Me.LabelControl129.Text = "NOTE: Colour changes are just for this PC but ""Tasks"" colour changes are for all " & _
    "PCs."
        '
        'txtTask8
        '
        Me.txtTask8.Location = New System.Drawing.Point(178, 280)
        Me.txtTask8.Name = "txtTask8"
        Me.txtTask8.Properties.MaxLength = 30
        Me.txtTask8.Size = New System.Drawing.Size(128, 20)
        Me.txtTask8.TabIndex = 93
        '
        'chkTask8
        '
        Me.chkTask8.Location = New System.Drawing.Point(99, 280)
        Me.chkTask8.Name = "chkTask8"
        Me.chkTask8.Properties.Caption = ""
        Me.chkTask8.Size = New System.Drawing.Size(21, 19)
        Me.chkTask8.TabIndex = 92
        '
        'txtTask7
        '
        Me.txtTask7.Location = New System.Drawing.Point(178, 254)
        Me.txtTask7.Name = "txtTask7"
        Me.txtTask7.Properties.MaxLength = 30
        Me.txtTask7.Size = New System.Drawing.Size(128, 20)
        Me.txtTask7.TabIndex = 91
        '
        'chkTask7
        '
        Me.chkTask7.Location = New System.Drawing.Point(99, 255)
        Me.chkTask7.Name = "chkTask7"
        Me.chkTask7.Properties.Caption = ""
        Me.chkTask7.Size = New System.Drawing.Size(21, 19)
        Me.chkTask7.TabIndex = 90
        '
        'txtTask6
        '
        Me.txtTask6.Location = New System.Drawing.Point(178, 228)
        Me.txtTask6.Name = "txtTask6"
        Me.txtTask6.Properties.MaxLength = 30
        Me.txtTask6.Size = New System.Drawing.Size(128, 20)
        Me.txtTask6.TabIndex = 89
        '
        'chkTask6
        '
        Me.chkTask6.Location = New System.Drawing.Point(99, 230)
        Me.chkTask6.Name = "chkTask6"
        Me.chkTask6.Properties.Caption = ""
        Me.chkTask6.Size = New System.Drawing.Size(21, 19)
        Me.chkTask6.TabIndex = 88
        '
        'txtTask5
        '
        Me.txtTask5.Location = New System.Drawing.Point(178, 202)
        Me.txtTask5.Name = "txtTask5"
        Me.txtTask5.Properties.MaxLength = 30
        Me.txtTask5.Size = New System.Drawing.Size(128, 20)
        Me.txtTask5.TabIndex = 87
        '
        'chkTask5
        '
        Me.chkTask5.Location = New System.Drawing.Point(99, 203)
        Me.chkTask5.Name = "chkTask5"
        Me.chkTask5.Properties.Caption = ""
        Me.chkTask5.Size = New System.Drawing.Size(21, 19)
        Me.chkTask5.TabIndex = 86
        '
        'txtTask4
        '
        Me.txtTask4.Location = New System.Drawing.Point(178, 176)
        Me.txtTask4.Name = "txtTask4"
        Me.txtTask4.Properties.MaxLength = 30
        Me.txtTask4.Size = New System.Drawing.Size(128, 20)
        Me.txtTask4.TabIndex = 85
        '
        'chkTask4
        '
        Me.chkTask4.Location = New System.Drawing.Point(99, 178)
        Me.chkTask4.Name = "chkTask4"
        Me.chkTask4.Properties.Caption = ""
        Me.chkTask4.Size = New System.Drawing.Size(21, 19)
        Me.chkTask4.TabIndex = 84
        '
        'txtTask3
        '
        Me.txtTask3.Location = New System.Drawing.Point(178, 150)
        Me.txtTask3.Name = "txtTask3"
        Me.txtTask3.Properties.MaxLength = 30
        Me.txtTask3.Size = New System.Drawing.Size(128, 20)
        Me.txtTask3.TabIndex = 83
        '
        'chkTask3
        '
        Me.chkTask3.Location = New System.Drawing.Point(99, 152)
        Me.chkTask3.Name = "chkTask3"
        Me.chkTask3.Properties.Caption = ""
        Me.chkTask3.Size = New System.Drawing.Size(21, 19)
        Me.chkTask3.TabIndex = 82
        '
        'txtTask2
        '
        Me.txtTask2.Location = New System.Drawing.Point(178, 124)
        Me.txtTask2.Name = "txtTask2"
        Me.txtTask2.Properties.MaxLength = 30
        Me.txtTask2.Size = New System.Drawing.Size(128, 20)
        Me.txtTask2.TabIndex = 81
        '
        'chkTask2
        '
        Me.chkTask2.Location = New System.Drawing.Point(99, 126)
        Me.chkTask2.Name = "chkTask2"
        Me.chkTask2.Properties.Caption = ""
        Me.chkTask2.Size = New System.Drawing.Size(21, 19)
        Me.chkTask2.TabIndex = 80
        '
        'txtTask1
        '
        Me.txtTask1.Location = New System.Drawing.Point(178, 98)
        Me.txtTask1.Name = "txtTask1"
        Me.txtTask1.Properties.MaxLength = 30
        Me.txtTask1.Size = New System.Drawing.Size(128, 20)
        Me.txtTask1.TabIndex = 79
        '
        'chkTask1
        '
        Me.chkTask1.Location = New System.Drawing.Point(99, 100)
        Me.chkTask1.Name = "chkTask1"
        Me.chkTask1.Properties.Caption = ""
        Me.chkTask1.Size = New System.Drawing.Size(21, 19)
        Me.chkTask1.TabIndex = 78
        '
        'lblTask8
        '
        Me.lblTask8.Appearance.Options.UseTextOptions = True
        Me.lblTask8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblTask8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTask8.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblTask8.Location = New System.Drawing.Point(331, 281)
        Me.lblTask8.Name = "lblTask8"
        Me.lblTask8.Size = New System.Drawing.Size(80, 17)
        Me.lblTask8.TabIndex = 77
        Me.lblTask8.Text = "Example"
        '
        'colTask8
        '
        Me.colTask8.EditValue = System.Drawing.Color.Empty
        Me.colTask8.Location = New System.Drawing.Point(126, 280)
        Me.colTask8.Name = "colTask8"
        Me.colTask8.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colTask8.Size = New System.Drawing.Size(46, 20)
        Me.colTask8.TabIndex = 75
        '
        'lblTask7
        '
        Me.lblTask7.Appearance.Options.UseTextOptions = True
        Me.lblTask7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblTask7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTask7.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblTask7.Location = New System.Drawing.Point(331, 255)
        Me.lblTask7.Name = "lblTask7"
        Me.lblTask7.Size = New System.Drawing.Size(80, 17)
        Me.lblTask7.TabIndex = 74
        Me.lblTask7.Text = "Example"
        '
        'colTask7
        '
        Me.colTask7.EditValue = System.Drawing.Color.Empty
        Me.colTask7.Location = New System.Drawing.Point(126, 254)
        Me.colTask7.Name = "colTask7"
        Me.colTask7.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colTask7.Size = New System.Drawing.Size(46, 20)
        Me.colTask7.TabIndex = 72
        '
        'lblTask6
        '
        Me.lblTask6.Appearance.Options.UseTextOptions = True
        Me.lblTask6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblTask6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTask6.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblTask6.Location = New System.Drawing.Point(331, 229)
        Me.lblTask6.Name = "lblTask6"
        Me.lblTask6.Size = New System.Drawing.Size(80, 17)
        Me.lblTask6.TabIndex = 71
        Me.lblTask6.Text = "Example"
        '
        'colTask6
        '
        Me.colTask6.EditValue = System.Drawing.Color.Empty
        Me.colTask6.Location = New System.Drawing.Point(126, 228)
        Me.colTask6.Name = "colTask6"
        Me.colTask6.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colTask6.Size = New System.Drawing.Size(46, 20)
        Me.colTask6.TabIndex = 69
        '
        'lblTask5
        '
        Me.lblTask5.Appearance.Options.UseTextOptions = True
        Me.lblTask5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblTask5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTask5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblTask5.Location = New System.Drawing.Point(331, 203)
        Me.lblTask5.Name = "lblTask5"
        Me.lblTask5.Size = New System.Drawing.Size(80, 17)
        Me.lblTask5.TabIndex = 68
        Me.lblTask5.Text = "Example"
        '
        'colTask5
        '
        Me.colTask5.EditValue = System.Drawing.Color.Empty
        Me.colTask5.Location = New System.Drawing.Point(126, 202)
        Me.colTask5.Name = "colTask5"
        Me.colTask5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colTask5.Size = New System.Drawing.Size(46, 20)
        Me.colTask5.TabIndex = 66
        '
        'lblTask4
        '
        Me.lblTask4.Appearance.Options.UseTextOptions = True
        Me.lblTask4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblTask4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTask4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblTask4.Location = New System.Drawing.Point(331, 177)
        Me.lblTask4.Name = "lblTask4"
        Me.lblTask4.Size = New System.Drawing.Size(80, 17)
        Me.lblTask4.TabIndex = 65
        Me.lblTask4.Text = "Example"
        '
        'colTask4
        '
        Me.colTask4.EditValue = System.Drawing.Color.Empty
        Me.colTask4.Location = New System.Drawing.Point(126, 176)
        Me.colTask4.Name = "colTask4"
        Me.colTask4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colTask4.Size = New System.Drawing.Size(46, 20)
        Me.colTask4.TabIndex = 63
        '
        'lblTask3
        '
        Me.lblTask3.Appearance.Options.UseTextOptions = True
        Me.lblTask3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblTask3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTask3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblTask3.Location = New System.Drawing.Point(331, 151)
        Me.lblTask3.Name = "lblTask3"
        Me.lblTask3.Size = New System.Drawing.Size(80, 17)
        Me.lblTask3.TabIndex = 62
        Me.lblTask3.Text = "Example"
        '
        'colTask3
        '
        Me.colTask3.EditValue = System.Drawing.Color.Empty
        Me.colTask3.Location = New System.Drawing.Point(126, 150)
        Me.colTask3.Name = "colTask3"
        Me.colTask3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colTask3.Size = New System.Drawing.Size(46, 20)
        Me.colTask3.TabIndex = 60
        '
        'lblTask2
        '
        Me.lblTask2.Appearance.Options.UseTextOptions = True
        Me.lblTask2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblTask2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTask2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblTask2.Location = New System.Drawing.Point(331, 125)
        Me.lblTask2.Name = "lblTask2"
        Me.lblTask2.Size = New System.Drawing.Size(80, 17)
        Me.lblTask2.TabIndex = 59
        Me.lblTask2.Text = "Example"
        '
        'colTask2
        '
        Me.colTask2.EditValue = System.Drawing.Color.Empty
        Me.colTask2.Location = New System.Drawing.Point(126, 124)
        Me.colTask2.Name = "colTask2"
        Me.colTask2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colTask2.Size = New System.Drawing.Size(46, 20)
        Me.colTask2.TabIndex = 57
        '
        'lblTask1
        '
        Me.lblTask1.Appearance.Options.UseTextOptions = True
        Me.lblTask1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblTask1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTask1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblTask1.Location = New System.Drawing.Point(331, 99)
        Me.lblTask1.Name = "lblTask1"
        Me.lblTask1.Size = New System.Drawing.Size(80, 17)
        Me.lblTask1.TabIndex = 56
        Me.lblTask1.Text = "Example"
        '
        'colTask1
        '
        Me.colTask1.EditValue = System.Drawing.Color.Empty
        Me.colTask1.Location = New System.Drawing.Point(126, 98)
        Me.colTask1.Name = "colTask1"
        Me.colTask1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colTask1.Size = New System.Drawing.Size(46, 20)
        Me.colTask1.TabIndex = 54
        '
        'lblTaskDone
        '
        Me.lblTaskDone.Appearance.Options.UseTextOptions = True
        Me.lblTaskDone.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblTaskDone.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTaskDone.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblTaskDone.Location = New System.Drawing.Point(331, 73)
        Me.lblTaskDone.Name = "lblTaskDone"
        Me.lblTaskDone.Size = New System.Drawing.Size(80, 17)
        Me.lblTaskDone.TabIndex = 53
        Me.lblTaskDone.Text = "Example"
        '
        'colTaskDone
        '
        Me.colTaskDone.EditValue = System.Drawing.Color.Empty
        Me.colTaskDone.Location = New System.Drawing.Point(126, 72)
        Me.colTaskDone.Name = "colTaskDone"
        Me.colTaskDone.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colTaskDone.Size = New System.Drawing.Size(46, 20)
        Me.colTaskDone.TabIndex = 51
        '
        'LabelControl22
        '
        Me.LabelControl22.Location = New System.Drawing.Point(7, 42)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(84, 13)
        Me.LabelControl22.TabIndex = 3
        Me.LabelControl22.Text = "Look && Feel (skin)"
        '
        'cmbSkins
        '
        Me.cmbSkins.Location = New System.Drawing.Point(7, 61)
        Me.cmbSkins.Name = "cmbSkins"
        Me.cmbSkins.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbSkins.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbSkins.Size = New System.Drawing.Size(145, 20)
        Me.cmbSkins.TabIndex = 0
        '
        'sfBookingType
        '
        Me.sfBookingType.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sfBookingType.AppearanceCaption.Options.UseFont = True
        Me.sfBookingType.Controls.Add(Me.chkW2)
        Me.sfBookingType.Controls.Add(Me.chkW3)
        Me.sfBookingType.Controls.Add(Me.chkW4)
        Me.sfBookingType.Controls.Add(Me.chkW1)
        Me.sfBookingType.Controls.Add(Me.lblWalking)
        Me.sfBookingType.Controls.Add(Me.chkB3)
        Me.sfBookingType.Controls.Add(Me.chkB4)
        Me.sfBookingType.Controls.Add(Me.chkD2)
        Me.sfBookingType.Controls.Add(Me.chkD3)
        Me.sfBookingType.Controls.Add(Me.chkD4)
        Me.sfBookingType.Controls.Add(Me.chkD1)
        Me.sfBookingType.Controls.Add(Me.chkE4)
        Me.sfBookingType.Controls.Add(Me.chkE3)
        Me.sfBookingType.Controls.Add(Me.chkE2)
        Me.sfBookingType.Controls.Add(Me.chkE1)
        Me.sfBookingType.Controls.Add(Me.chkC4)
        Me.sfBookingType.Controls.Add(Me.chkC3)
        Me.sfBookingType.Controls.Add(Me.chkC2)
        Me.sfBookingType.Controls.Add(Me.chkC1)
        Me.sfBookingType.Controls.Add(Me.chkT4)
        Me.sfBookingType.Controls.Add(Me.chkT3)
        Me.sfBookingType.Controls.Add(Me.chkT1)
        Me.sfBookingType.Controls.Add(Me.chkT2)
        Me.sfBookingType.Controls.Add(Me.chkH4)
        Me.sfBookingType.Controls.Add(Me.chkH3)
        Me.sfBookingType.Controls.Add(Me.chkH2)
        Me.sfBookingType.Controls.Add(Me.chkH1)
        Me.sfBookingType.Controls.Add(Me.chkG4)
        Me.sfBookingType.Controls.Add(Me.chkG3)
        Me.sfBookingType.Controls.Add(Me.chkG2)
        Me.sfBookingType.Controls.Add(Me.chkG1)
        Me.sfBookingType.Controls.Add(Me.chkB2)
        Me.sfBookingType.Controls.Add(Me.chkB1)
        Me.sfBookingType.Controls.Add(Me.LabelControl70)
        Me.sfBookingType.Controls.Add(Me.LabelControl69)
        Me.sfBookingType.Controls.Add(Me.LabelControl68)
        Me.sfBookingType.Controls.Add(Me.LabelControl67)
        Me.sfBookingType.Controls.Add(Me.LabelControl66)
        Me.sfBookingType.Controls.Add(Me.lblDayCamps)
        Me.sfBookingType.Controls.Add(Me.LabelControl64)
        Me.sfBookingType.Controls.Add(Me.LabelControl63)
        Me.sfBookingType.Controls.Add(Me.LabelControl62)
        Me.sfBookingType.Controls.Add(Me.LabelControl61)
        Me.sfBookingType.Controls.Add(Me.LabelControl60)
        Me.sfBookingType.Controls.Add(Me.LabelControl59)
        Me.sfBookingType.Location = New System.Drawing.Point(144, 5)
        Me.sfBookingType.Name = "sfBookingType"
        Me.sfBookingType.Size = New System.Drawing.Size(628, 388)
        Me.sfBookingType.TabIndex = 93
        Me.sfBookingType.Text = "Booking Types"
        '
        'chkW2
        '
        Me.chkW2.Location = New System.Drawing.Point(225, 299)
        Me.chkW2.Name = "chkW2"
        Me.chkW2.Properties.Appearance.Options.UseTextOptions = True
        Me.chkW2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkW2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.chkW2.Properties.Caption = ""
        Me.chkW2.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.chkW2.Size = New System.Drawing.Size(94, 21)
        Me.chkW2.TabIndex = 30
        Me.chkW2.TabStop = False
        '
        'chkW3
        '
        Me.chkW3.Location = New System.Drawing.Point(325, 299)
        Me.chkW3.Name = "chkW3"
        Me.chkW3.Properties.Appearance.Options.UseTextOptions = True
        Me.chkW3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkW3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.chkW3.Properties.Caption = ""
        Me.chkW3.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.chkW3.Size = New System.Drawing.Size(94, 21)
        Me.chkW3.TabIndex = 31
        Me.chkW3.TabStop = False
        '
        'chkW4
        '
        Me.chkW4.Location = New System.Drawing.Point(425, 299)
        Me.chkW4.Name = "chkW4"
        Me.chkW4.Properties.Appearance.Options.UseTextOptions = True
        Me.chkW4.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkW4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.chkW4.Properties.Caption = ""
        Me.chkW4.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.chkW4.Size = New System.Drawing.Size(94, 21)
        Me.chkW4.TabIndex = 32
        Me.chkW4.TabStop = False
        '
        'chkW1
        '
        Me.chkW1.Location = New System.Drawing.Point(125, 299)
        Me.chkW1.Name = "chkW1"
        Me.chkW1.Properties.Appearance.Options.UseTextOptions = True
        Me.chkW1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkW1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.chkW1.Properties.Caption = ""
        Me.chkW1.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.chkW1.Size = New System.Drawing.Size(94, 21)
        Me.chkW1.TabIndex = 29
        Me.chkW1.TabStop = False
        '
        'lblWalking
        '
        Me.lblWalking.Appearance.Options.UseTextOptions = True
        Me.lblWalking.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblWalking.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblWalking.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblWalking.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblWalking.Location = New System.Drawing.Point(25, 299)
        Me.lblWalking.Name = "lblWalking"
        Me.lblWalking.Size = New System.Drawing.Size(94, 21)
        Me.lblWalking.TabIndex = 28
        Me.lblWalking.Text = "Walking"
        '
        'chkB3
        '
        Me.chkB3.Location = New System.Drawing.Point(325, 89)
        Me.chkB3.Name = "chkB3"
        Me.chkB3.Properties.Appearance.Options.UseTextOptions = True
        Me.chkB3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkB3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.chkB3.Properties.Caption = ""
        Me.chkB3.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.chkB3.Size = New System.Drawing.Size(94, 21)
        Me.chkB3.TabIndex = 2
        Me.chkB3.TabStop = False
        '
        'chkB4
        '
        Me.chkB4.Location = New System.Drawing.Point(425, 89)
        Me.chkB4.Name = "chkB4"
        Me.chkB4.Properties.Appearance.Options.UseTextOptions = True
        Me.chkB4.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkB4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.chkB4.Properties.Caption = ""
        Me.chkB4.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.chkB4.Size = New System.Drawing.Size(94, 21)
        Me.chkB4.TabIndex = 3
        Me.chkB4.TabStop = False
        '
        'chkD2
        '
        Me.chkD2.Location = New System.Drawing.Point(225, 269)
        Me.chkD2.Name = "chkD2"
        Me.chkD2.Properties.Appearance.Options.UseTextOptions = True
        Me.chkD2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkD2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.chkD2.Properties.Caption = ""
        Me.chkD2.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.chkD2.Size = New System.Drawing.Size(94, 21)
        Me.chkD2.TabIndex = 25
        Me.chkD2.TabStop = False
    End Sub
End Class
End Namespace
