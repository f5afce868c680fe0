Namespace dalnoRen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmLtcDRGSubmit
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
        Me.lblYm = New DevComponents.DotNetBar.LabelX()
        Me.cmbYy = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.cmbMm = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.btnMake = New DevComponents.DotNetBar.ButtonX()
        Me.btnExit = New DevComponents.DotNetBar.ButtonX()
        Me.lblResult = New DevComponents.DotNetBar.LabelX()
        Me.SuspendLayout()
        '
        'lblYm
        '
        Me.lblYm.Location = New System.Drawing.Point(12, 15)
        Me.lblYm.Name = "lblYm"
        Me.lblYm.Size = New System.Drawing.Size(60, 23)
        Me.lblYm.TabIndex = 0
        Me.lblYm.Text = "시작년월"
        '
        'cmbYy
        '
        Me.cmbYy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbYy.Location = New System.Drawing.Point(78, 15)
        Me.cmbYy.Name = "cmbYy"
        Me.cmbYy.Size = New System.Drawing.Size(70, 22)
        Me.cmbYy.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbYy.TabIndex = 1
        '
        'cmbMm
        '
        Me.cmbMm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMm.Location = New System.Drawing.Point(154, 15)
        Me.cmbMm.Name = "cmbMm"
        Me.cmbMm.Size = New System.Drawing.Size(50, 22)
        Me.cmbMm.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbMm.TabIndex = 2
        '
        'btnMake
        '
        Me.btnMake.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnMake.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnMake.Location = New System.Drawing.Point(220, 12)
        Me.btnMake.Name = "btnMake"
        Me.btnMake.Size = New System.Drawing.Size(75, 27)
        Me.btnMake.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnMake.TabIndex = 3
        Me.btnMake.Text = "생성"
        '
        'btnExit
        '
        Me.btnExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnExit.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnExit.Location = New System.Drawing.Point(301, 12)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 27)
        Me.btnExit.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnExit.TabIndex = 4
        Me.btnExit.Text = "닫기"
        '
        'lblResult
        '
        Me.lblResult.Location = New System.Drawing.Point(12, 50)
        Me.lblResult.Name = "lblResult"
        Me.lblResult.Size = New System.Drawing.Size(364, 40)
        Me.lblResult.TabIndex = 5
        Me.lblResult.Text = ""
        '
        'FrmLtcDRGSubmit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(388, 100)
        Me.Controls.Add(Me.lblResult)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnMake)
        Me.Controls.Add(Me.cmbMm)
        Me.Controls.Add(Me.cmbYy)
        Me.Controls.Add(Me.lblYm)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "FrmLtcDRGSubmit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "환자평가표 제출자료 생성"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblYm As DevComponents.DotNetBar.LabelX
    Friend WithEvents cmbYy As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents cmbMm As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents btnMake As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnExit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents lblResult As DevComponents.DotNetBar.LabelX
End Class
End Namespace
