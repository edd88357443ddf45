<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HelpDiag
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(HelpDiag))
        Me.DiagTxt = New System.Windows.Forms.TextBox
        Me.DiagOKbtn = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'DiagTxt
        '
        Me.DiagTxt.BackColor = System.Drawing.SystemColors.Window
        Me.DiagTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiagTxt.Location = New System.Drawing.Point(14, 26)
        Me.DiagTxt.Multiline = True
        Me.DiagTxt.Name = "DiagTxt"
        Me.DiagTxt.ReadOnly = True
        Me.DiagTxt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DiagTxt.Size = New System.Drawing.Size(550, 325)
        Me.DiagTxt.TabIndex = 2
        Me.DiagTxt.TabStop = False
        Me.DiagTxt.Text = resources.GetString("DiagTxt.Text")
        '
        'DiagOKbtn
        '
        Me.DiagOKbtn.Location = New System.Drawing.Point(259, 369)
        Me.DiagOKbtn.Name = "DiagOKbtn"
        Me.DiagOKbtn.Size = New System.Drawing.Size(75, 25)
        Me.DiagOKbtn.TabIndex = 4
        Me.DiagOKbtn.Text = "OK"
        Me.DiagOKbtn.UseVisualStyleBackColor = True
        '
        'HelpDiag
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(592, 417)
        Me.Controls.Add(Me.DiagOKbtn)
        Me.Controls.Add(Me.DiagTxt)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "HelpDiag"
        Me.Text = "TalkTab                                       Help - Diagnostics"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DiagTxt As System.Windows.Forms.TextBox
    Friend WithEvents DiagOKbtn As System.Windows.Forms.Button
End Class
