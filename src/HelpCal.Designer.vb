<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HelpCal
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(HelpCal))
        Me.CalTxt = New System.Windows.Forms.TextBox
        Me.HelpCalOKbtn = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'CalTxt
        '
        Me.CalTxt.BackColor = System.Drawing.SystemColors.Window
        Me.CalTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalTxt.Location = New System.Drawing.Point(25, 12)
        Me.CalTxt.Multiline = True
        Me.CalTxt.Name = "CalTxt"
        Me.CalTxt.ReadOnly = True
        Me.CalTxt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.CalTxt.Size = New System.Drawing.Size(508, 295)
        Me.CalTxt.TabIndex = 2
        Me.CalTxt.TabStop = False
        Me.CalTxt.Text = resources.GetString("CalTxt.Text")
        '
        'HelpCalOKbtn
        '
        Me.HelpCalOKbtn.Location = New System.Drawing.Point(243, 331)
        Me.HelpCalOKbtn.Name = "HelpCalOKbtn"
        Me.HelpCalOKbtn.Size = New System.Drawing.Size(75, 25)
        Me.HelpCalOKbtn.TabIndex = 3
        Me.HelpCalOKbtn.Text = "OK"
        Me.HelpCalOKbtn.UseVisualStyleBackColor = True
        '
        'HelpCal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(562, 378)
        Me.Controls.Add(Me.HelpCalOKbtn)
        Me.Controls.Add(Me.CalTxt)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "HelpCal"
        Me.Text = "TalkTab                                       Help - Calculate"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CalTxt As System.Windows.Forms.TextBox
    Friend WithEvents HelpCalOKbtn As System.Windows.Forms.Button
End Class
