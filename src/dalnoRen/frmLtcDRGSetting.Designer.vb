Namespace dalnoRen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmLtcDRGSetting
    Inherits DevComponents.DotNetBar.OfficeForm

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.lblUrin = New DevComponents.DotNetBar.LabelX()
        Me.cmbUrin = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.btnSave = New DevComponents.DotNetBar.ButtonX()
        Me.btnExit = New DevComponents.DotNetBar.ButtonX()
        Me.SuspendLayout()
        '
        'lblUrin
        '
        Me.lblUrin.Location = New System.Drawing.Point(12, 15)
        Me.lblUrin.Name = "lblUrin"
        Me.lblUrin.Size = New System.Drawing.Size(90, 23)
        Me.lblUrin.TabIndex = 0
        Me.lblUrin.Text = "배뇨일지 서식"
        '
        'cmbUrin
        '
        Me.cmbUrin.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUrin.Location = New System.Drawing.Point(108, 15)
        Me.cmbUrin.Name = "cmbUrin"
        Me.cmbUrin.Size = New System.Drawing.Size(260, 22)
        Me.cmbUrin.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbUrin.TabIndex = 1
        '
        'btnSave
        '
        Me.btnSave.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSave.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnSave.Location = New System.Drawing.Point(212, 52)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 27)
        Me.btnSave.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnSave.TabIndex = 2
        Me.btnSave.Text = "저장"
        '
        'btnExit
        '
        Me.btnExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnExit.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnExit.Location = New System.Drawing.Point(293, 52)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 27)
        Me.btnExit.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnExit.TabIndex = 3
        Me.btnExit.Text = "닫기"
        '
        'frmLtcDRGSetting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 91)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.cmbUrin)
        Me.Controls.Add(Me.lblUrin)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmLtcDRGSetting"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "설정"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblUrin As DevComponents.DotNetBar.LabelX
    Friend WithEvents cmbUrin As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents btnSave As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnExit As DevComponents.DotNetBar.ButtonX
End Class
End Namespace
