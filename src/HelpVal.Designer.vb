<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HelpVal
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(HelpVal))
        Me.ValTxt = New System.Windows.Forms.TextBox
        Me.HelpValOKbtn = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'ValTxt
        '
        Me.ValTxt.BackColor = System.Drawing.SystemColors.Window
        Me.ValTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValTxt.Location = New System.Drawing.Point(27, 28)
        Me.ValTxt.Multiline = True
        Me.ValTxt.Name = "ValTxt"
        Me.ValTxt.ReadOnly = True
        Me.ValTxt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ValTxt.Size = New System.Drawing.Size(508, 295)
        Me.ValTxt.TabIndex = 1
        Me.ValTxt.TabStop = False
        Me.ValTxt.Text = resources.GetString("ValTxt.Text")
        '
        'HelpValOKbtn
        '
        Me.HelpValOKbtn.Location = New System.Drawing.Point(247, 349)
        Me.HelpValOKbtn.Name = "HelpValOKbtn"
        Me.HelpValOKbtn.Size = New System.Drawing.Size(75, 25)
        Me.HelpValOKbtn.TabIndex = 2
        Me.HelpValOKbtn.Text = "OK"
        Me.HelpValOKbtn.UseVisualStyleBackColor = True
        '
        'HelpVal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(568, 398)
        Me.Controls.Add(Me.HelpValOKbtn)
        Me.Controls.Add(Me.ValTxt)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "HelpVal"
        Me.Text = "TalkTab                                        Help - Validate"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ValTxt As System.Windows.Forms.TextBox
    Friend WithEvents HelpValOKbtn As System.Windows.Forms.Button
End Class
