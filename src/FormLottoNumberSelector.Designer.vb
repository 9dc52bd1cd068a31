<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormLottoNumberSelector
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormLottoNumberSelector))
        Me.ButtonSelect = New System.Windows.Forms.Button()
        Me.ComboBoxLottery = New System.Windows.Forms.ComboBox()
        Me.LabelLottery = New System.Windows.Forms.Label()
        Me.LabelSoftName = New System.Windows.Forms.Label()
        Me.ComboBoxNumberOfCombination = New System.Windows.Forms.ComboBox()
        Me.LabelCombination = New System.Windows.Forms.Label()
        Me.LabelIncludeNumber = New System.Windows.Forms.Label()
        Me.LabelExcludeNumber = New System.Windows.Forms.Label()
        Me.TextBoxIncludeNumber = New System.Windows.Forms.TextBox()
        Me.TextBoxExcludeNumber = New System.Windows.Forms.TextBox()
        Me.ButtonEnd = New System.Windows.Forms.Button()
        Me.LabelSelectedCombination = New System.Windows.Forms.Label()
        Me.LabelRepeated = New System.Windows.Forms.Label()
        Me.GroupBoxResults = New System.Windows.Forms.GroupBox()
        Me.TextBoxFifthMost = New System.Windows.Forms.TextBox()
        Me.TextBoxCombination5 = New System.Windows.Forms.TextBox()
        Me.TextBoxFourthMost = New System.Windows.Forms.TextBox()
        Me.TextBoxCombination4 = New System.Windows.Forms.TextBox()
        Me.TextBoxThirdMost = New System.Windows.Forms.TextBox()
        Me.TextBoxCombination3 = New System.Windows.Forms.TextBox()
        Me.TextBoxSecondMost = New System.Windows.Forms.TextBox()
        Me.TextBoxCombination2 = New System.Windows.Forms.TextBox()
        Me.TextBoxMostRepeated = New System.Windows.Forms.TextBox()
        Me.TextBoxCombination1 = New System.Windows.Forms.TextBox()
        Me.ButtonClear = New System.Windows.Forms.Button()
        Me.LabelHelp = New System.Windows.Forms.Label()
        Me.LabelAbout = New System.Windows.Forms.Label()
        Me.ButtonPrint = New System.Windows.Forms.Button()
        Me.ButtonCopy = New System.Windows.Forms.Button()
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.RichTextBoxToClipboard = New System.Windows.Forms.RichTextBox()
        Me.GroupBoxResults.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButtonSelect
        '
        Me.ButtonSelect.BackColor = System.Drawing.Color.Yellow
        Me.ButtonSelect.Location = New System.Drawing.Point(275, 53)
        Me.ButtonSelect.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.ButtonSelect.Name = "ButtonSelect"
        Me.ButtonSelect.Size = New System.Drawing.Size(120, 32)
        Me.ButtonSelect.TabIndex = 0
        Me.ButtonSelect.Text = "Select from"
        Me.ButtonSelect.UseVisualStyleBackColor = False
        '
        'ComboBoxLottery
        '
        Me.ComboBoxLottery.FormattingEnabled = True
        Me.ComboBoxLottery.Items.AddRange(New Object() {"649", "Max"})
        Me.ComboBoxLottery.Location = New System.Drawing.Point(171, 57)
        Me.ComboBoxLottery.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.ComboBoxLottery.Name = "ComboBoxLottery"
        Me.ComboBoxLottery.Size = New System.Drawing.Size(80, 28)
        Me.ComboBoxLottery.TabIndex = 4
        Me.ComboBoxLottery.Text = "649"
        '
        'LabelLottery
        '
        Me.LabelLottery.AutoSize = True
        Me.LabelLottery.Location = New System.Drawing.Point(16, 60)
        Me.LabelLottery.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.LabelLottery.Name = "LabelLottery"
        Me.LabelLottery.Size = New System.Drawing.Size(65, 20)
        Me.LabelLottery.TabIndex = 5
        Me.LabelLottery.Text = "Lottery"
        '
        'LabelSoftName
        '
        Me.LabelSoftName.AutoSize = True
        Me.LabelSoftName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelSoftName.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSoftName.Location = New System.Drawing.Point(25, 9)
        Me.LabelSoftName.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.LabelSoftName.Name = "LabelSoftName"
        Me.LabelSoftName.Size = New System.Drawing.Size(389, 31)
        Me.LabelSoftName.TabIndex = 6
        Me.LabelSoftName.Text = "WelriDex Lotto Number Selector"
        '
        'ComboBoxNumberOfCombination
        '
        Me.ComboBoxNumberOfCombination.AutoCompleteCustomSource.AddRange(New String() {"100", "500", "700", "1000", "5000", "7000", "10000", "30000", "50000", "70000", "100000"})
        Me.ComboBoxNumberOfCombination.FormattingEnabled = True
        Me.ComboBoxNumberOfCombination.Items.AddRange(New Object() {"100", "500", "700", "1000", "5000", "7000", "10000", "30000", "50000", "70000", "100000", "500000", "1000000", "5000000", "10000000"})
        Me.ComboBoxNumberOfCombination.Location = New System.Drawing.Point(275, 88)
        Me.ComboBoxNumberOfCombination.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.ComboBoxNumberOfCombination.Name = "ComboBoxNumberOfCombination"
        Me.ComboBoxNumberOfCombination.Size = New System.Drawing.Size(120, 28)
        Me.ComboBoxNumberOfCombination.TabIndex = 9
        Me.ComboBoxNumberOfCombination.Text = "100"
        '
        'LabelCombination
        '
        Me.LabelCombination.AutoSize = True
        Me.LabelCombination.Location = New System.Drawing.Point(277, 124)
        Me.LabelCombination.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.LabelCombination.Name = "LabelCombination"
        Me.LabelCombination.Size = New System.Drawing.Size(115, 20)
        Me.LabelCombination.TabIndex = 10
        Me.LabelCombination.Text = "combinations"
        '
        'LabelIncludeNumber
        '
        Me.LabelIncludeNumber.AutoSize = True
        Me.LabelIncludeNumber.Location = New System.Drawing.Point(16, 93)
        Me.LabelIncludeNumber.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.LabelIncludeNumber.Name = "LabelIncludeNumber"
        Me.LabelIncludeNumber.Size = New System.Drawing.Size(145, 20)
        Me.LabelIncludeNumber.TabIndex = 12
        Me.LabelIncludeNumber.Text = "Included Number"
        '
        'LabelExcludeNumber
        '
        Me.LabelExcludeNumber.AutoSize = True
        Me.LabelExcludeNumber.Location = New System.Drawing.Point(16, 124)
        Me.LabelExcludeNumber.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.LabelExcludeNumber.Name = "LabelExcludeNumber"
        Me.LabelExcludeNumber.Size = New System.Drawing.Size(149, 20)
        Me.LabelExcludeNumber.TabIndex = 13
        Me.LabelExcludeNumber.Text = "Excluded Number"
        '
        'TextBoxIncludeNumber
        '
        Me.TextBoxIncludeNumber.Location = New System.Drawing.Point(171, 90)
        Me.TextBoxIncludeNumber.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.TextBoxIncludeNumber.Name = "TextBoxIncludeNumber"
        Me.TextBoxIncludeNumber.Size = New System.Drawing.Size(80, 26)
        Me.TextBoxIncludeNumber.TabIndex = 14
        '
        'TextBoxExcludeNumber
        '
        Me.TextBoxExcludeNumber.Location = New System.Drawing.Point(171, 121)
        Me.TextBoxExcludeNumber.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.TextBoxExcludeNumber.Name = "TextBoxExcludeNumber"
        Me.TextBoxExcludeNumber.Size = New System.Drawing.Size(80, 26)
        Me.TextBoxExcludeNumber.TabIndex = 15
        '
        'ButtonEnd
        '
        Me.ButtonEnd.BackColor = System.Drawing.Color.Yellow
        Me.ButtonEnd.Location = New System.Drawing.Point(336, 415)
        Me.ButtonEnd.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.ButtonEnd.Name = "ButtonEnd"
        Me.ButtonEnd.Size = New System.Drawing.Size(80, 30)
        Me.ButtonEnd.TabIndex = 16
        Me.ButtonEnd.Text = "End"
        Me.ButtonEnd.UseVisualStyleBackColor = False
        '
        'LabelSelectedCombination
        '
        Me.LabelSelectedCombination.AutoSize = True
        Me.LabelSelectedCombination.Location = New System.Drawing.Point(70, 27)
        Me.LabelSelectedCombination.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.LabelSelectedCombination.Name = "LabelSelectedCombination"
        Me.LabelSelectedCombination.Size = New System.Drawing.Size(137, 24)
        Me.LabelSelectedCombination.TabIndex = 21
        Me.LabelSelectedCombination.Text = "Combinations"
        '
        'LabelRepeated
        '
        Me.LabelRepeated.AutoSize = True
        Me.LabelRepeated.Location = New System.Drawing.Point(294, 27)
        Me.LabelRepeated.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.LabelRepeated.Name = "LabelRepeated"
        Me.LabelRepeated.Size = New System.Drawing.Size(100, 24)
        Me.LabelRepeated.TabIndex = 22
        Me.LabelRepeated.Text = "Repeated"
        '
        'GroupBoxResults
        '
        Me.GroupBoxResults.Controls.Add(Me.TextBoxFifthMost)
        Me.GroupBoxResults.Controls.Add(Me.TextBoxCombination5)
        Me.GroupBoxResults.Controls.Add(Me.TextBoxFourthMost)
        Me.GroupBoxResults.Controls.Add(Me.TextBoxCombination4)
        Me.GroupBoxResults.Controls.Add(Me.TextBoxThirdMost)
        Me.GroupBoxResults.Controls.Add(Me.TextBoxCombination3)
        Me.GroupBoxResults.Controls.Add(Me.TextBoxSecondMost)
        Me.GroupBoxResults.Controls.Add(Me.TextBoxCombination2)
        Me.GroupBoxResults.Controls.Add(Me.TextBoxMostRepeated)
        Me.GroupBoxResults.Controls.Add(Me.TextBoxCombination1)
        Me.GroupBoxResults.Controls.Add(Me.LabelSelectedCombination)
        Me.GroupBoxResults.Controls.Add(Me.LabelRepeated)
        Me.GroupBoxResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxResults.Location = New System.Drawing.Point(20, 157)
        Me.GroupBoxResults.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.GroupBoxResults.Name = "GroupBoxResults"
        Me.GroupBoxResults.Padding = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.GroupBoxResults.Size = New System.Drawing.Size(404, 252)
        Me.GroupBoxResults.TabIndex = 23
        Me.GroupBoxResults.TabStop = False
        Me.GroupBoxResults.Text = "Selected Numbers:"
        '
        'TextBoxFifthMost
        '
        Me.TextBoxFifthMost.Location = New System.Drawing.Point(317, 56)
        Me.TextBoxFifthMost.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.TextBoxFifthMost.Name = "TextBoxFifthMost"
        Me.TextBoxFifthMost.Size = New System.Drawing.Size(60, 29)
        Me.TextBoxFifthMost.TabIndex = 32
        Me.TextBoxFifthMost.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxCombination5
        '
        Me.TextBoxCombination5.Location = New System.Drawing.Point(10, 56)
        Me.TextBoxCombination5.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.TextBoxCombination5.Name = "TextBoxCombination5"
        Me.TextBoxCombination5.Size = New System.Drawing.Size(250, 29)
        Me.TextBoxCombination5.TabIndex = 31
        '
        'TextBoxFourthMost
        '
        Me.TextBoxFourthMost.Location = New System.Drawing.Point(317, 95)
        Me.TextBoxFourthMost.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.TextBoxFourthMost.Name = "TextBoxFourthMost"
        Me.TextBoxFourthMost.Size = New System.Drawing.Size(60, 29)
        Me.TextBoxFourthMost.TabIndex = 30
        Me.TextBoxFourthMost.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxCombination4
        '
        Me.TextBoxCombination4.Location = New System.Drawing.Point(10, 95)
        Me.TextBoxCombination4.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.TextBoxCombination4.Name = "TextBoxCombination4"
        Me.TextBoxCombination4.Size = New System.Drawing.Size(250, 29)
        Me.TextBoxCombination4.TabIndex = 29
        '
        'TextBoxThirdMost
        '
        Me.TextBoxThirdMost.Location = New System.Drawing.Point(317, 134)
        Me.TextBoxThirdMost.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.TextBoxThirdMost.Name = "TextBoxThirdMost"
        Me.TextBoxThirdMost.Size = New System.Drawing.Size(60, 29)
        Me.TextBoxThirdMost.TabIndex = 28
        Me.TextBoxThirdMost.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxCombination3
        '
        Me.TextBoxCombination3.Location = New System.Drawing.Point(10, 134)
        Me.TextBoxCombination3.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.TextBoxCombination3.Name = "TextBoxCombination3"
        Me.TextBoxCombination3.Size = New System.Drawing.Size(250, 29)
        Me.TextBoxCombination3.TabIndex = 27
        '
        'TextBoxSecondMost
        '
        Me.TextBoxSecondMost.Location = New System.Drawing.Point(317, 174)
        Me.TextBoxSecondMost.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.TextBoxSecondMost.Name = "TextBoxSecondMost"
        Me.TextBoxSecondMost.Size = New System.Drawing.Size(60, 29)
        Me.TextBoxSecondMost.TabIndex = 26
        Me.TextBoxSecondMost.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxCombination2
        '
        Me.TextBoxCombination2.Location = New System.Drawing.Point(10, 174)
        Me.TextBoxCombination2.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.TextBoxCombination2.Name = "TextBoxCombination2"
        Me.TextBoxCombination2.Size = New System.Drawing.Size(250, 29)
        Me.TextBoxCombination2.TabIndex = 25
        '
        'TextBoxMostRepeated
        '
        Me.TextBoxMostRepeated.Location = New System.Drawing.Point(317, 214)
        Me.TextBoxMostRepeated.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.TextBoxMostRepeated.Name = "TextBoxMostRepeated"
        Me.TextBoxMostRepeated.Size = New System.Drawing.Size(60, 29)
        Me.TextBoxMostRepeated.TabIndex = 24
        Me.TextBoxMostRepeated.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxCombination1
        '
        Me.TextBoxCombination1.Location = New System.Drawing.Point(10, 214)
        Me.TextBoxCombination1.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.TextBoxCombination1.Name = "TextBoxCombination1"
        Me.TextBoxCombination1.Size = New System.Drawing.Size(250, 29)
        Me.TextBoxCombination1.TabIndex = 23
        '
        'ButtonClear
        '
        Me.ButtonClear.BackColor = System.Drawing.Color.Yellow
        Me.ButtonClear.Location = New System.Drawing.Point(20, 415)
        Me.ButtonClear.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.ButtonClear.Name = "ButtonClear"
        Me.ButtonClear.Size = New System.Drawing.Size(80, 30)
        Me.ButtonClear.TabIndex = 24
        Me.ButtonClear.Text = "Clear"
        Me.ButtonClear.UseVisualStyleBackColor = False
        '
        'LabelHelp
        '
        Me.LabelHelp.AutoSize = True
        Me.LabelHelp.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelHelp.Location = New System.Drawing.Point(403, 56)
        Me.LabelHelp.Name = "LabelHelp"
        Me.LabelHelp.Size = New System.Drawing.Size(21, 24)
        Me.LabelHelp.TabIndex = 25
        Me.LabelHelp.Text = "?"
        '
        'LabelAbout
        '
        Me.LabelAbout.AutoSize = True
        Me.LabelAbout.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAbout.Location = New System.Drawing.Point(408, 88)
        Me.LabelAbout.Name = "LabelAbout"
        Me.LabelAbout.Size = New System.Drawing.Size(16, 24)
        Me.LabelAbout.TabIndex = 26
        Me.LabelAbout.Text = "!"
        '
        'ButtonPrint
        '
        Me.ButtonPrint.BackColor = System.Drawing.Color.Yellow
        Me.ButtonPrint.Location = New System.Drawing.Point(217, 415)
        Me.ButtonPrint.Margin = New System.Windows.Forms.Padding(5)
        Me.ButtonPrint.Name = "ButtonPrint"
        Me.ButtonPrint.Size = New System.Drawing.Size(120, 30)
        Me.ButtonPrint.TabIndex = 28
        Me.ButtonPrint.Text = "Print Form"
        Me.ButtonPrint.UseVisualStyleBackColor = False
        '
        'ButtonCopy
        '
        Me.ButtonCopy.BackColor = System.Drawing.Color.Yellow
        Me.ButtonCopy.Location = New System.Drawing.Point(99, 415)
        Me.ButtonCopy.Margin = New System.Windows.Forms.Padding(5)
        Me.ButtonCopy.Name = "ButtonCopy"
        Me.ButtonCopy.Size = New System.Drawing.Size(130, 30)
        Me.ButtonCopy.TabIndex = 29
        Me.ButtonCopy.Text = "Copy Results"
        Me.ButtonCopy.UseVisualStyleBackColor = False
        '
        'PrintForm1
        '
        Me.PrintForm1.DocumentName = "document"
        Me.PrintForm1.Form = Me
        Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Me.PrintForm1.PrinterSettings = CType(resources.GetObject("PrintForm1.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.PrintForm1.PrintFileName = Nothing
        '
        'RichTextBoxToClipboard
        '
        Me.RichTextBoxToClipboard.Location = New System.Drawing.Point(281, 444)
        Me.RichTextBoxToClipboard.Name = "RichTextBoxToClipboard"
        Me.RichTextBoxToClipboard.Size = New System.Drawing.Size(54, 33)
        Me.RichTextBoxToClipboard.TabIndex = 31
        Me.RichTextBoxToClipboard.Text = ""
        Me.RichTextBoxToClipboard.Visible = False
        '
        'FormLottoNumberSelector
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGreen
        Me.ClientSize = New System.Drawing.Size(437, 455)
        Me.Controls.Add(Me.RichTextBoxToClipboard)
        Me.Controls.Add(Me.ButtonCopy)
        Me.Controls.Add(Me.ButtonPrint)
        Me.Controls.Add(Me.LabelAbout)
        Me.Controls.Add(Me.LabelHelp)
        Me.Controls.Add(Me.ButtonClear)
        Me.Controls.Add(Me.GroupBoxResults)
        Me.Controls.Add(Me.ButtonEnd)
        Me.Controls.Add(Me.TextBoxExcludeNumber)
        Me.Controls.Add(Me.TextBoxIncludeNumber)
        Me.Controls.Add(Me.LabelExcludeNumber)
        Me.Controls.Add(Me.LabelIncludeNumber)
        Me.Controls.Add(Me.LabelCombination)
        Me.Controls.Add(Me.ComboBoxNumberOfCombination)
        Me.Controls.Add(Me.LabelSoftName)
        Me.Controls.Add(Me.LabelLottery)
        Me.Controls.Add(Me.ComboBoxLottery)
        Me.Controls.Add(Me.ButtonSelect)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.Name = "FormLottoNumberSelector"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WelriDex Lotto Number Selector"
        Me.GroupBoxResults.ResumeLayout(False)
        Me.GroupBoxResults.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonSelect As System.Windows.Forms.Button
    Friend WithEvents ComboBoxLottery As System.Windows.Forms.ComboBox
    Friend WithEvents LabelLottery As System.Windows.Forms.Label
    Friend WithEvents LabelSoftName As System.Windows.Forms.Label
    Friend WithEvents ComboBoxNumberOfCombination As System.Windows.Forms.ComboBox
    Friend WithEvents LabelCombination As System.Windows.Forms.Label
    Friend WithEvents LabelIncludeNumber As System.Windows.Forms.Label
    Friend WithEvents LabelExcludeNumber As System.Windows.Forms.Label
    Friend WithEvents TextBoxIncludeNumber As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxExcludeNumber As System.Windows.Forms.TextBox
    Friend WithEvents ButtonEnd As System.Windows.Forms.Button
    Friend WithEvents LabelSelectedCombination As System.Windows.Forms.Label
    Friend WithEvents LabelRepeated As System.Windows.Forms.Label
    Friend WithEvents GroupBoxResults As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxSecondMost As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxCombination2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxMostRepeated As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxCombination1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxThirdMost As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxCombination3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxFifthMost As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxCombination5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxFourthMost As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxCombination4 As System.Windows.Forms.TextBox
    Friend WithEvents ButtonClear As System.Windows.Forms.Button
    Friend WithEvents LabelHelp As System.Windows.Forms.Label
    Friend WithEvents LabelAbout As System.Windows.Forms.Label
    Friend WithEvents ButtonPrint As System.Windows.Forms.Button
    Friend WithEvents ButtonCopy As System.Windows.Forms.Button
    Friend WithEvents PrintForm1 As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
    Friend WithEvents RichTextBoxToClipboard As System.Windows.Forms.RichTextBox

End Class
