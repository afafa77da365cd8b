<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RND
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
        Me.bExport = New System.Windows.Forms.Button
        Me.lbResult = New System.Windows.Forms.ListBox
        Me.nRangeFrom = New System.Windows.Forms.NumericUpDown
        Me.nRangeTo = New System.Windows.Forms.NumericUpDown
        Me.bClear = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.rbEvenOdd = New System.Windows.Forms.RadioButton
        Me.rbRange = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.rbFile = New System.Windows.Forms.RadioButton
        Me.rbSingle = New System.Windows.Forms.RadioButton
        Me.pSingle = New System.Windows.Forms.Panel
        Me.btnAdd = New System.Windows.Forms.Button
        Me.tbValue = New System.Windows.Forms.MaskedTextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.pFile = New System.Windows.Forms.Panel
        Me.btnLoad = New System.Windows.Forms.Button
        Me.ofdTXTFile = New System.Windows.Forms.OpenFileDialog
        Me.sfdSaveResult = New System.Windows.Forms.SaveFileDialog
        CType(Me.nRangeFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nRangeTo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.pSingle.SuspendLayout()
        Me.pFile.SuspendLayout()
        Me.SuspendLayout()
        '
        'bExport
        '
        Me.bExport.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.bExport.Location = New System.Drawing.Point(87, 288)
        Me.bExport.Name = "bExport"
        Me.bExport.Size = New System.Drawing.Size(75, 23)
        Me.bExport.TabIndex = 5
        Me.bExport.Text = "Export"
        Me.bExport.UseVisualStyleBackColor = True
        '
        'lbResult
        '
        Me.lbResult.FormattingEnabled = True
        Me.lbResult.Location = New System.Drawing.Point(12, 131)
        Me.lbResult.Name = "lbResult"
        Me.lbResult.Size = New System.Drawing.Size(307, 147)
        Me.lbResult.TabIndex = 4
        '
        'nRangeFrom
        '
        Me.nRangeFrom.Location = New System.Drawing.Point(43, 15)
        Me.nRangeFrom.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.nRangeFrom.Name = "nRangeFrom"
        Me.nRangeFrom.Size = New System.Drawing.Size(70, 20)
        Me.nRangeFrom.TabIndex = 2
        '
        'nRangeTo
        '
        Me.nRangeTo.Location = New System.Drawing.Point(43, 40)
        Me.nRangeTo.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nRangeTo.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.nRangeTo.Name = "nRangeTo"
        Me.nRangeTo.Size = New System.Drawing.Size(70, 20)
        Me.nRangeTo.TabIndex = 3
        Me.nRangeTo.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'bClear
        '
        Me.bClear.Location = New System.Drawing.Point(168, 288)
        Me.bClear.Name = "bClear"
        Me.bClear.Size = New System.Drawing.Size(75, 23)
        Me.bClear.TabIndex = 6
        Me.bClear.Text = "Clear"
        Me.bClear.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rbEvenOdd)
        Me.GroupBox1.Controls.Add(Me.rbRange)
        Me.GroupBox1.Location = New System.Drawing.Point(140, 13)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(103, 68)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Divide by"
        '
        'rbEvenOdd
        '
        Me.rbEvenOdd.AutoSize = True
        Me.rbEvenOdd.Location = New System.Drawing.Point(6, 40)
        Me.rbEvenOdd.Name = "rbEvenOdd"
        Me.rbEvenOdd.Size = New System.Drawing.Size(75, 17)
        Me.rbEvenOdd.TabIndex = 0
        Me.rbEvenOdd.Text = "Even/Odd"
        Me.rbEvenOdd.UseVisualStyleBackColor = True
        '
        'rbRange
        '
        Me.rbRange.AutoSize = True
        Me.rbRange.Checked = True
        Me.rbRange.Location = New System.Drawing.Point(6, 19)
        Me.rbRange.Name = "rbRange"
        Me.rbRange.Size = New System.Drawing.Size(57, 17)
        Me.rbRange.TabIndex = 0
        Me.rbRange.TabStop = True
        Me.rbRange.Text = "Range"
        Me.rbRange.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.nRangeFrom)
        Me.GroupBox2.Controls.Add(Me.nRangeTo)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 13)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(122, 68)
        Me.GroupBox2.TabIndex = 8
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Range"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(7, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(20, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "To"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(30, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "From"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.rbFile)
        Me.GroupBox3.Controls.Add(Me.rbSingle)
        Me.GroupBox3.Location = New System.Drawing.Point(249, 13)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(70, 70)
        Me.GroupBox3.TabIndex = 9
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Mode"
        '
        'rbFile
        '
        Me.rbFile.AutoSize = True
        Me.rbFile.Location = New System.Drawing.Point(6, 42)
        Me.rbFile.Name = "rbFile"
        Me.rbFile.Size = New System.Drawing.Size(41, 17)
        Me.rbFile.TabIndex = 0
        Me.rbFile.Text = "File"
        Me.rbFile.UseVisualStyleBackColor = True
        '
        'rbSingle
        '
        Me.rbSingle.AutoSize = True
        Me.rbSingle.Checked = True
        Me.rbSingle.Location = New System.Drawing.Point(6, 19)
        Me.rbSingle.Name = "rbSingle"
        Me.rbSingle.Size = New System.Drawing.Size(54, 17)
        Me.rbSingle.TabIndex = 0
        Me.rbSingle.TabStop = True
        Me.rbSingle.Text = "Single"
        Me.rbSingle.UseVisualStyleBackColor = True
        '
        'pSingle
        '
        Me.pSingle.Controls.Add(Me.btnAdd)
        Me.pSingle.Controls.Add(Me.tbValue)
        Me.pSingle.Controls.Add(Me.Label3)
        Me.pSingle.Location = New System.Drawing.Point(12, 88)
        Me.pSingle.Name = "pSingle"
        Me.pSingle.Size = New System.Drawing.Size(209, 34)
        Me.pSingle.TabIndex = 10
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(128, 6)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnAdd.TabIndex = 2
        Me.btnAdd.Text = "Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'tbValue
        '
        Me.tbValue.Location = New System.Drawing.Point(87, 7)
        Me.tbValue.Mask = "0000"
        Me.tbValue.Name = "tbValue"
        Me.tbValue.Size = New System.Drawing.Size(35, 20)
        Me.tbValue.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 11)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Person code:"
        '
        'pFile
        '
        Me.pFile.Controls.Add(Me.btnLoad)
        Me.pFile.Location = New System.Drawing.Point(227, 88)
        Me.pFile.Name = "pFile"
        Me.pFile.Size = New System.Drawing.Size(92, 34)
        Me.pFile.TabIndex = 11
        '
        'btnLoad
        '
        Me.btnLoad.Location = New System.Drawing.Point(9, 6)
        Me.btnLoad.Name = "btnLoad"
        Me.btnLoad.Size = New System.Drawing.Size(75, 23)
        Me.btnLoad.TabIndex = 0
        Me.btnLoad.Text = "Load file"
        Me.btnLoad.UseVisualStyleBackColor = True
        '
        'ofdTXTFile
        '
        Me.ofdTXTFile.FileName = "list.txt"
        Me.ofdTXTFile.Filter = "Text files | *.txt|All files|*.*"
        '
        'sfdSaveResult
        '
        Me.sfdSaveResult.FileName = "result.txt"
        Me.sfdSaveResult.Filter = "Text files | *.txt|All files|*.*"
        Me.sfdSaveResult.OverwritePrompt = False
        '
        'RND
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(330, 323)
        Me.Controls.Add(Me.pFile)
        Me.Controls.Add(Me.pSingle)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.bClear)
        Me.Controls.Add(Me.lbResult)
        Me.Controls.Add(Me.bExport)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "RND"
        Me.Text = "Random Generator"
        CType(Me.nRangeFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nRangeTo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.pSingle.ResumeLayout(False)
        Me.pSingle.PerformLayout()
        Me.pFile.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lbResult As System.Windows.Forms.ListBox
    Friend WithEvents nRangeFrom As System.Windows.Forms.NumericUpDown
    Friend WithEvents nRangeTo As System.Windows.Forms.NumericUpDown
    Friend WithEvents bExport As System.Windows.Forms.Button
    Friend WithEvents bClear As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rbEvenOdd As System.Windows.Forms.RadioButton
    Friend WithEvents rbRange As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents rbFile As System.Windows.Forms.RadioButton
    Friend WithEvents rbSingle As System.Windows.Forms.RadioButton
    Friend WithEvents pSingle As System.Windows.Forms.Panel
    Friend WithEvents tbValue As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents pFile As System.Windows.Forms.Panel
    Friend WithEvents btnLoad As System.Windows.Forms.Button
    Friend WithEvents ofdTXTFile As System.Windows.Forms.OpenFileDialog
    Friend WithEvents sfdSaveResult As System.Windows.Forms.SaveFileDialog

End Class
