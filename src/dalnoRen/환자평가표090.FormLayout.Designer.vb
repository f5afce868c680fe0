Imports DevComponents.DotNetBar.Controls
Imports FarPoint.Win.Spread
Imports DevComponents.DotNetBar
Namespace dalnoRen
Partial Class 환자평가표090
    Inherits System.Windows.Forms.UserControl
    
    '''<summary>
    '''Required method for Designer support - do not modify
    '''the contents of this method with the code editor.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Me.H23bDateTimeInput.Enabled = false
        Me.H23bDateTimeInput.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.H23bDateTimeInput.ForeColor = System.Drawing.Color.Red
        Me.H23bDateTimeInput.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Center
        Me.H23bDateTimeInput.IsPopupCalendarOpen = false
        Me.H23bDateTimeInput.Location = New System.Drawing.Point(459, 145)
        Me.H23bDateTimeInput.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.H23bDateTimeInput.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.H23bDateTimeInput.MonthCalendar.ClearButtonVisible = true
        Me.H23bDateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.H23bDateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.H23bDateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.H23bDateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.H23bDateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.H23bDateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.H23bDateTimeInput.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.H23bDateTimeInput.MonthCalendar.DisplayMonth = New Date(2017, 7, 1, 0, 0, 0, 0)
        Me.H23bDateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.H23bDateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.H23bDateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.H23bDateTimeInput.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.H23bDateTimeInput.MonthCalendar.TodayButtonVisible = true
        Me.H23bDateTimeInput.Name = "dtiH23b_2"
        Me.H23bDateTimeInput.Size = New System.Drawing.Size(108, 22)
        Me.H23bDateTimeInput.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.H23bDateTimeInput.TabIndex = 8
        '
        'LabelX11
        '
        Me.LabelX11.AutoSize = true
        Me.LabelX11.BackColor = System.Drawing.Color.Transparent
        Me.LabelX11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX11.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelX11.ForeColor = System.Drawing.Color.Black
        Me.LabelX11.Location = New System.Drawing.Point(15, 124)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(91, 19)
        Me.LabelX11.TabIndex = 222
        Me.LabelX11.Text = "2-3. 키(신장)"
        '
        'Label37
        '
        Me.Label37.AutoSize = true
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("굴림", 10!)
        Me.Label37.Location = New System.Drawing.Point(349, 149)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(112, 14)
        Me.Label37.TabIndex = 227
        Me.Label37.Text = "cm  b-2. 측정일"
        '
        'Label35
        '
        Me.Label35.AutoSize = true
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("굴림", 10!)
        Me.Label35.Location = New System.Drawing.Point(126, 125)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(100, 14)
        Me.Label35.TabIndex = 223
        Me.Label35.Text = "a. 키 측정여부"
        '
        'Panel30
        '
        Me.Panel30.BackColor = System.Drawing.Color.White
        Me.Panel30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel30.Controls.Add(Me.optH23a_1)
        Me.Panel30.Controls.Add(Me.optH23a_0)
        Me.Panel30.Location = New System.Drawing.Point(289, 121)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(153, 22)
        Me.Panel30.TabIndex = 6
        '
        'optH23a_1
        '
        Me.optH23a_1.AutoSize = true
        Me.optH23a_1.BackColor = System.Drawing.Color.Transparent
        Me.optH23a_1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.optH23a_1.Location = New System.Drawing.Point(92, 1)
        Me.optH23a_1.Name = "optH23a_1"
        Me.optH23a_1.Size = New System.Drawing.Size(53, 17)
        Me.optH23a_1.TabIndex = 4
        Me.optH23a_1.Text = "1. 예"
        Me.optH23a_1.UseVisualStyleBackColor = false
        '
        'optH23a_0
        '
        Me.optH23a_0.AutoSize = true
        Me.optH23a_0.BackColor = System.Drawing.Color.Transparent
        Me.optH23a_0.Checked = true
        Me.optH23a_0.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.optH23a_0.Location = New System.Drawing.Point(3, 1)
        Me.optH23a_0.Name = "optH23a_0"
        Me.optH23a_0.Size = New System.Drawing.Size(79, 17)
        Me.optH23a_0.TabIndex = 3
        Me.optH23a_0.TabStop = true
        Me.optH23a_0.Text = "0. 아니오"
        Me.optH23a_0.UseVisualStyleBackColor = false
        '
        'tabiHI
        '
        Me.tabiHI.AttachedControl = Me.pnlMain_HI
        Me.tabiHI.Name = "tabiHI"
        Me.tabiHI.Text = "H.영양/I.피부"
        '
        'Flyout1
        '
        Me.Flyout1.DropShadow = false
        Me.Flyout1.Parent = Me
        '
        'btnH4
        '
        Me.btnH4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnH4.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.btnH4.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnH4.Location = New System.Drawing.Point(569, 218)
        Me.btnH4.Name = "btnH4"
        Me.btnH4.Size = New System.Drawing.Size(25, 22)
        Me.btnH4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnH4.Symbol = ChrW(&HF002)
        Me.btnH4.SymbolSize = CType(13!,Single)
        Me.btnH4.TabIndex = 254
        Me.btnH4.TabStop = false
        Me.btnH4.Tag = "Select"
        Me.btnH4.TextColor = System.Drawing.Color.White
        '
        '환자평가표090
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7!, 12!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tabPatient)
        Me.Name = "환자평가표090"
        Me.Size = New System.Drawing.Size(816, 751)
        CType(Me.tabPatient,System.ComponentModel.ISupportInitialize).EndInit
        Me.tabPatient.ResumeLayout(false)
        Me.pnlMain_JK.ResumeLayout(false)
        Me.pnlMain_JK.PerformLayout
        Me.PanelJ1.ResumeLayout(false)
        Me.PanelJ1.PerformLayout
        Me.Panel40.ResumeLayout(false)
        Me.Panel40.PerformLayout
        Me.pnlK1j_2.ResumeLayout(false)
        Me.pnlK1j_2.PerformLayout
        Me.Panel39.ResumeLayout(false)
        Me.Panel39.PerformLayout
        Me.Panel38.ResumeLayout(false)
        Me.Panel38.PerformLayout
        Me.pnlK1j_1.ResumeLayout(false)
        Me.pnlK1j_1.PerformLayout
        Me.pnlMain_A.ResumeLayout(false)
        Me.pnlMain_A.PerformLayout
        Me.PanelA10.ResumeLayout(false)
        Me.PanelA10.PerformLayout
        Me.A10dPanel.ResumeLayout(false)
        Me.A10dPanel.PerformLayout
        Me.A10cPanel.ResumeLayout(false)
        Me.A10cPanel.PerformLayout
        Me.A10bPanel.ResumeLayout(false)
        Me.A10bPanel.PerformLayout
        Me.A10aPanel.ResumeLayout(false)
        Me.A10aPanel.PerformLayout
        Me.PanelA14.ResumeLayout(false)
        Me.PanelA14.PerformLayout
        Me.A14gPanel.ResumeLayout(false)
        Me.A14gPanel.PerformLayout
        Me.A14fPanel.ResumeLayout(false)
        Me.A14fPanel.PerformLayout
        Me.A14ePanel.ResumeLayout(false)
        Me.A14ePanel.PerformLayout
        Me.Panel11.ResumeLayout(false)
        Me.Panel11.PerformLayout
        Me.A14dPanel.ResumeLayout(false)
        Me.A14dPanel.PerformLayout
        Me.A14cPanel.ResumeLayout(false)
        Me.A14cPanel.PerformLayout
        Me.A14bPanel.ResumeLayout(false)
        Me.A14bPanel.PerformLayout
        Me.Panel3.ResumeLayout(false)
        Me.Panel3.PerformLayout
        Me.pnlA13.ResumeLayout(false)
        Me.pnlA13.PerformLayout
        Me.PanelA12b.ResumeLayout(false)
        Me.PanelA12b.PerformLayout
        CType(Me.picDoctorSign,System.ComponentModel.ISupportInitialize).EndInit
        Me.pnlA11.ResumeLayout(false)
        Me.pnlA11.PerformLayout
        Me.pnlA12a.ResumeLayout(false)
        Me.pnlA12a.PerformLayout
        Me.pnlA8.ResumeLayout(false)
        Me.pnlA8.PerformLayout
        Me.pnlA7.ResumeLayout(false)
        Me.pnlA7.PerformLayout
        Me.pnlA5.ResumeLayout(false)
        Me.pnlA5.PerformLayout
        CType(Me.picNurseSign,System.ComponentModel.ISupportInitialize).EndInit
        Me.pnlMain_BC.ResumeLayout(false)
        Me.pnlMain_BC.PerformLayout
        Me.pnlC3.ResumeLayout(false)
        Me.pnlC3.PerformLayout
        Me.pnlC2.ResumeLayout(false)
        Me.pnlC2.PerformLayout
        Me.pnlB2.ResumeLayout(false)
        Me.pnlB2.PerformLayout
        Me.pnlB1.ResumeLayout(false)
        Me.pnlB1.PerformLayout
        CType(Me.dtiC7d_2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.dtiC7b_2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.dtiC6b_2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.sprC5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.sprC5_Sheet1,System.ComponentModel.ISupportInitialize).EndInit
        Me.pnlC1.ResumeLayout(false)
        Me.pnlC1.PerformLayout
        Me.pnlC7c.ResumeLayout(false)
        Me.pnlC7c.PerformLayout
        Me.pnlC4.ResumeLayout(false)
        Me.pnlC4.PerformLayout
        Me.pnlC6.ResumeLayout(false)
        Me.pnlC6.PerformLayout
        Me.pnlC7a.ResumeLayout(false)
        Me.pnlC7a.PerformLayout
        Me.pnlMain_DE.ResumeLayout(false)
        Me.pnlMain_DE.PerformLayout
        Me.SectionE4Panel.ResumeLayout(false)
        Me.SectionE4Panel.PerformLayout
        CType(Me.SectionE3DateInput1,System.ComponentModel.ISupportInitialize).EndInit
        Me.SectionD11Panel.ResumeLayout(false)
        Me.SectionD11Panel.PerformLayout
        Me.Panel14.ResumeLayout(false)
        Me.Panel14.PerformLayout
        Me.Panel13.ResumeLayout(false)
        Me.Panel13.PerformLayout
        CType(Me.AssessmentSpread,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.sprD_Sheet1,System.ComponentModel.ISupportInitialize).EndInit
        Me.pnlMain_FG.ResumeLayout(false)
        Me.pnlMain_FG.PerformLayout
        Me.Group2cPanel.ResumeLayout(false)
        Me.Group2cPanel.PerformLayout
        Me.Section1a1aPanel.ResumeLayout(false)
        Me.Section1a1aPanel.PerformLayout
        Me.Panel23.ResumeLayout(false)
        Me.Panel23.PerformLayout
        Me.Panel19.ResumeLayout(false)
        Me.Panel19.PerformLayout
        Me.Section1a2aPanel.ResumeLayout(false)
        Me.Section1a2aPanel.PerformLayout
        Me.Panel24.ResumeLayout(false)
        Me.Panel24.PerformLayout
        Me.Panel21.ResumeLayout(false)
        Me.Panel21.PerformLayout
        Me.Group1aPanel2.ResumeLayout(false)
        Me.Group1aPanel2.PerformLayout
        CType(Me.SectionF1DateInput2,System.ComponentModel.ISupportInitialize).EndInit
        Me.pnlMain_HI.ResumeLayout(false)
        Me.pnlMain_HI.PerformLayout
        Me.Panel34.ResumeLayout(false)
        Me.Panel34.PerformLayout
        Me.pnlI2a.ResumeLayout(false)
        Me.pnlI2a.PerformLayout
        CType(Me.sprI1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.sprI1_Sheet1,System.ComponentModel.ISupportInitialize).EndInit
        Me.pnlI5e.ResumeLayout(false)
        Me.pnlI5e.PerformLayout
        CType(Me.H21bDateTimeInput,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.dtiI2b,System.ComponentModel.ISupportInitialize).EndInit
        Me.pnlI5d.ResumeLayout(false)
        Me.pnlI5d.PerformLayout
        Me.Group4bPanel.ResumeLayout(false)
        Me.Group4bPanel.PerformLayout
        Me.pnlH4a.ResumeLayout(false)
        Me.pnlH4a.PerformLayout
        Me.pnlH1.ResumeLayout(false)
        Me.pnlH1.PerformLayout
        Me.pnlH3b.ResumeLayout(false)
        Me.pnlH3b.PerformLayout
        Me.Panel28.ResumeLayout(false)
        Me.Panel28.PerformLayout
        Me.pnlH3a.ResumeLayout(false)
        Me.pnlH3a.PerformLayout
        Me.pnlH22.ResumeLayout(false)
        Me.pnlH22.PerformLayout
        CType(Me.H23bDateTimeInput,System.ComponentModel.ISupportInitialize).EndInit
        Me.Panel30.ResumeLayout(false)
        Me.Panel30.PerformLayout
        Me.ResumeLayout(false)

    End Sub
    
End Class
End Namespace
