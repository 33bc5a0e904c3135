<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_CH_Msg_01
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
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

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意:  以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MSBox_Title = New System.Windows.Forms.Label
        Me.MSBox = New System.Windows.Forms.Label
        Me.Btn_yes = New System.Windows.Forms.Button
        Me.Btn_no = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'MSBox_Title
        '
        Me.MSBox_Title.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MSBox_Title.Location = New System.Drawing.Point(12, 9)
        Me.MSBox_Title.Name = "MSBox_Title"
        Me.MSBox_Title.Size = New System.Drawing.Size(400, 28)
        Me.MSBox_Title.TabIndex = 0
        '
        'MSBox
        '
        Me.MSBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MSBox.Location = New System.Drawing.Point(12, 44)
        Me.MSBox.Name = "MSBox"
        Me.MSBox.Size = New System.Drawing.Size(400, 80)
        Me.MSBox.TabIndex = 1
        '
        'Btn_yes
        '
        Me.Btn_yes.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.Btn_yes.Location = New System.Drawing.Point(226, 132)
        Me.Btn_yes.Name = "Btn_yes"
        Me.Btn_yes.Size = New System.Drawing.Size(90, 30)
        Me.Btn_yes.TabIndex = 2
        Me.Btn_yes.Text = "Yes"
        '
        'Btn_no
        '
        Me.Btn_no.DialogResult = System.Windows.Forms.DialogResult.No
        Me.Btn_no.Location = New System.Drawing.Point(322, 132)
        Me.Btn_no.Name = "Btn_no"
        Me.Btn_no.Size = New System.Drawing.Size(90, 30)
        Me.Btn_no.TabIndex = 3
        Me.Btn_no.Text = "No"
        '
        'Form_CH_Msg_01
        '
        Me.AcceptButton = Me.Btn_yes
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Btn_no
        Me.ClientSize = New System.Drawing.Size(424, 174)
        Me.Controls.Add(Me.MSBox_Title)
        Me.Controls.Add(Me.MSBox)
        Me.Controls.Add(Me.Btn_yes)
        Me.Controls.Add(Me.Btn_no)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_CH_Msg_01"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "3G V3.0"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MSBox_Title As System.Windows.Forms.Label
    Friend WithEvents MSBox As System.Windows.Forms.Label
    Friend WithEvents Btn_yes As System.Windows.Forms.Button
    Friend WithEvents Btn_no As System.Windows.Forms.Button
End Class
