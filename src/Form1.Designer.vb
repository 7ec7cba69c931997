<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBoxName = New System.Windows.Forms.TextBox
        Me.RadioButtonCC = New System.Windows.Forms.RadioButton
        Me.RadioButtonmortg = New System.Windows.Forms.RadioButton
        Me.RadioButtonret = New System.Windows.Forms.RadioButton
        Me.RadioButtonMut = New System.Windows.Forms.RadioButton
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.ButtonStart = New System.Windows.Forms.Button
        Me.ButtonDisc = New System.Windows.Forms.Button
        Me.ButtonLink = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(30, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Your name:"
        '
        'TextBoxName
        '
        Me.TextBoxName.Location = New System.Drawing.Point(110, 25)
        Me.TextBoxName.Name = "TextBoxName"
        Me.TextBoxName.Size = New System.Drawing.Size(200, 20)
        Me.TextBoxName.TabIndex = 1
        '
        'RadioButtonCC
        '
        Me.RadioButtonCC.AutoSize = True
        Me.RadioButtonCC.Location = New System.Drawing.Point(30, 70)
        Me.RadioButtonCC.Name = "RadioButtonCC"
        Me.RadioButtonCC.Size = New System.Drawing.Size(82, 17)
        Me.RadioButtonCC.TabIndex = 2
        Me.RadioButtonCC.Tag = "Check your credit cards knowledge"
        Me.RadioButtonCC.Text = "Credit cards"
        Me.RadioButtonCC.UseVisualStyleBackColor = True
        '
        'RadioButtonmortg
        '
        Me.RadioButtonmortg.AutoSize = True
        Me.RadioButtonmortg.Location = New System.Drawing.Point(30, 100)
        Me.RadioButtonmortg.Name = "RadioButtonmortg"
        Me.RadioButtonmortg.Size = New System.Drawing.Size(70, 17)
        Me.RadioButtonmortg.TabIndex = 3
        Me.RadioButtonmortg.Tag = "Check your mortgage smarts with this quiz"
        Me.RadioButtonmortg.Text = "Mortgage"
        Me.RadioButtonmortg.UseVisualStyleBackColor = True
        '
        'RadioButtonret
        '
        Me.RadioButtonret.AutoSize = True
        Me.RadioButtonret.Location = New System.Drawing.Point(30, 130)
        Me.RadioButtonret.Name = "RadioButtonret"
        Me.RadioButtonret.Size = New System.Drawing.Size(76, 17)
        Me.RadioButtonret.TabIndex = 4
        Me.RadioButtonret.Tag = "Take a retirement quiz"
        Me.RadioButtonret.Text = "Retirement"
        Me.RadioButtonret.UseVisualStyleBackColor = True
        '
        'RadioButtonMut
        '
        Me.RadioButtonMut.AutoSize = True
        Me.RadioButtonMut.Location = New System.Drawing.Point(30, 160)
        Me.RadioButtonMut.Name = "RadioButtonMut"
        Me.RadioButtonMut.Size = New System.Drawing.Size(86, 17)
        Me.RadioButtonMut.TabIndex = 5
        Me.RadioButtonMut.Tag = "Are you a mutual funds wizz?"
        Me.RadioButtonMut.Text = "Mutual funds"
        Me.RadioButtonMut.UseVisualStyleBackColor = True
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(160, 70)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(270, 107)
        Me.RichTextBox1.TabIndex = 6
        Me.RichTextBox1.Text = ""
        '
        'ButtonStart
        '
        Me.ButtonStart.Location = New System.Drawing.Point(30, 205)
        Me.ButtonStart.Name = "ButtonStart"
        Me.ButtonStart.Size = New System.Drawing.Size(120, 38)
        Me.ButtonStart.TabIndex = 7
        Me.ButtonStart.Text = "Start quiz"
        Me.ButtonStart.UseVisualStyleBackColor = True
        '
        'ButtonDisc
        '
        Me.ButtonDisc.Location = New System.Drawing.Point(170, 205)
        Me.ButtonDisc.Name = "ButtonDisc"
        Me.ButtonDisc.Size = New System.Drawing.Size(120, 38)
        Me.ButtonDisc.TabIndex = 8
        Me.ButtonDisc.Text = "Disclaimer"
        Me.ButtonDisc.UseVisualStyleBackColor = True
        '
        'ButtonLink
        '
        Me.ButtonLink.Location = New System.Drawing.Point(310, 205)
        Me.ButtonLink.Name = "ButtonLink"
        Me.ButtonLink.Size = New System.Drawing.Size(120, 38)
        Me.ButtonLink.TabIndex = 9
        Me.ButtonLink.Text = "About"
        Me.ButtonLink.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(460, 270)
        Me.Controls.Add(Me.ButtonLink)
        Me.Controls.Add(Me.ButtonDisc)
        Me.Controls.Add(Me.ButtonStart)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.RadioButtonMut)
        Me.Controls.Add(Me.RadioButtonret)
        Me.Controls.Add(Me.RadioButtonmortg)
        Me.Controls.Add(Me.RadioButtonCC)
        Me.Controls.Add(Me.TextBoxName)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Form1"
        Me.Text = "Money Quiz"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxName As System.Windows.Forms.TextBox
    Friend WithEvents RadioButtonCC As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonmortg As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonret As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonMut As System.Windows.Forms.RadioButton
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents ButtonStart As System.Windows.Forms.Button
    Friend WithEvents ButtonDisc As System.Windows.Forms.Button
    Friend WithEvents ButtonLink As System.Windows.Forms.Button
End Class
