<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormHelp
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
        Me.TextBoxHelp = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'TextBoxHelp
        '
        Me.TextBoxHelp.BackColor = System.Drawing.Color.LightGreen
        Me.TextBoxHelp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBoxHelp.Location = New System.Drawing.Point(0, 0)
        Me.TextBoxHelp.Multiline = True
        Me.TextBoxHelp.Name = "TextBoxHelp"
        Me.TextBoxHelp.ReadOnly = True
        Me.TextBoxHelp.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxHelp.Size = New System.Drawing.Size(437, 455)
        Me.TextBoxHelp.TabIndex = 0
        Me.TextBoxHelp.TabStop = False
        Me.TextBoxHelp.Text = "Lottery: 649 draws tickets of six numbers, Max tickets of seven numbers, each from 1 to 49." & vbCrLf & vbCrLf &
            "Combinations: sets how many tickets are drawn at random: one more than the number chosen." & vbCrLf & vbCrLf &
            "Included Number: a number from 1 to 49 that is put in every ticket. Leave it empty for none." & vbCrLf & vbCrLf &
            "Excluded Number: a number from 1 to 49 that is kept out of every ticket. Leave it empty for none. It must differ from the included number." & vbCrLf & vbCrLf &
            "Select from: draws the tickets and shows the five most repeated under Selected Numbers, each with the number of times it was drawn, the highest count in the top row. A count of 1 means no repeat: that row shows a ticket picked at random." & vbCrLf & vbCrLf &
            "Clear: empties the results." & vbCrLf & vbCrLf &
            "Copy Results: copies the five results, top row first, to the clipboard." & vbCrLf & vbCrLf &
            "Print Form: prints the window on the default printer." & vbCrLf & vbCrLf &
            "End: ends the program."
        '
        'FormHelp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGreen
        Me.ClientSize = New System.Drawing.Size(437, 455)
        Me.Controls.Add(Me.TextBoxHelp)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "FormHelp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Help"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBoxHelp As System.Windows.Forms.TextBox

End Class
