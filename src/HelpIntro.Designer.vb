<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HelpIntro
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(HelpIntro))
        Me.IntroTxt = New System.Windows.Forms.TextBox
        Me.HelpIntroOKbtn = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'IntroTxt
        '
        Me.IntroTxt.BackColor = System.Drawing.SystemColors.Window
        Me.IntroTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IntroTxt.Location = New System.Drawing.Point(21, 30)
        Me.IntroTxt.Multiline = True
        Me.IntroTxt.Name = "IntroTxt"
        Me.IntroTxt.ReadOnly = True
        Me.IntroTxt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.IntroTxt.Size = New System.Drawing.Size(550, 295)
        Me.IntroTxt.TabIndex = 0
        Me.IntroTxt.TabStop = False
        Me.IntroTxt.Text = resources.GetString("IntroTxt.Text")
        '
        'HelpIntroOKbtn
        '
        Me.HelpIntroOKbtn.Location = New System.Drawing.Point(259, 346)
        Me.HelpIntroOKbtn.Name = "HelpIntroOKbtn"
        Me.HelpIntroOKbtn.Size = New System.Drawing.Size(75, 25)
        Me.HelpIntroOKbtn.TabIndex = 1
        Me.HelpIntroOKbtn.Text = "OK"
        Me.HelpIntroOKbtn.UseVisualStyleBackColor = True
        '
        'HelpIntro
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(592, 398)
        Me.Controls.Add(Me.HelpIntroOKbtn)
        Me.Controls.Add(Me.IntroTxt)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "HelpIntro"
        Me.Text = "TalkTab                                       Help - Introduction"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents IntroTxt As System.Windows.Forms.TextBox
    Friend WithEvents HelpIntroOKbtn As System.Windows.Forms.Button
End Class
