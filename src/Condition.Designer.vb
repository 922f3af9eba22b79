<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Condition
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
        Me.Terms = New System.Windows.Forms.Label()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Terms
        '
        Me.Terms.Location = New System.Drawing.Point(12, 12)
        Me.Terms.Name = "Terms"
        Me.Terms.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Terms.Size = New System.Drawing.Size(360, 150)
        Me.Terms.TabIndex = 0
        Me.Terms.Text = "شروط ارسال المقال:" & vbCrLf & _
            "1- يجب كتابة عنوان الموضوع." & vbCrLf & _
            "2- يجب وضع رابط صورة الموضوع." & vbCrLf & _
            "3- يجب وضع رابط الموضوع." & vbCrLf & _
            "4- يجب كتابة شرح مختصر لا يزيد عن 100 حرف." & vbCrLf & _
            "5- يرسل مع المقال اسم جهازك واسم المستخدم." & vbCrLf & _
            "6- تتم مراجعة المقال قبل عرضه."
        '
        'CloseButton
        '
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CloseButton.Location = New System.Drawing.Point(12, 170)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(91, 22)
        Me.CloseButton.TabIndex = 1
        Me.CloseButton.Text = "اغلاق"
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'Condition
        '
        Me.AcceptButton = Me.CloseButton
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.CancelButton = Me.CloseButton
        Me.ClientSize = New System.Drawing.Size(384, 204)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.Terms)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Condition"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "الشروط والاحكام"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Terms As System.Windows.Forms.Label
    Friend WithEvents CloseButton As System.Windows.Forms.Button
End Class
