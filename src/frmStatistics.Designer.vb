<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStatistics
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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.mnuRandomData = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.grpInput = New System.Windows.Forms.GroupBox()
        Me.lstNumber = New System.Windows.Forms.ListBox()
        Me.txtNumber = New System.Windows.Forms.TextBox()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.grpOutput = New System.Windows.Forms.GroupBox()
        Me.lblMedianOutput = New System.Windows.Forms.Label()
        Me.lblMeanOutput = New System.Windows.Forms.Label()
        Me.lblSmallestOutput = New System.Windows.Forms.Label()
        Me.lblLargestOutput = New System.Windows.Forms.Label()
        Me.lblMedian = New System.Windows.Forms.Label()
        Me.lblMean = New System.Windows.Forms.Label()
        Me.lblSmallest = New System.Windows.Forms.Label()
        Me.lblLargest = New System.Windows.Forms.Label()
        Me.btnCalculate = New System.Windows.Forms.Button()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.lblLabel = New System.Windows.Forms.Label()
        Me.LblArray = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        Me.grpInput.SuspendLayout()
        Me.grpOutput.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.AutoSize = False
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(40, 40)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuRandomData, Me.mnuExit})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1852, 61)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'mnuRandomData
        '
        Me.mnuRandomData.Name = "mnuRandomData"
        Me.mnuRandomData.Size = New System.Drawing.Size(203, 57)
        Me.mnuRandomData.Text = "RandomData"
        '
        'mnuExit
        '
        Me.mnuExit.Name = "mnuExit"
        Me.mnuExit.Size = New System.Drawing.Size(76, 57)
        Me.mnuExit.Text = "E&xit"
        '
        'grpInput
        '
        Me.grpInput.BackColor = System.Drawing.Color.PaleGreen
        Me.grpInput.Controls.Add(Me.lstNumber)
        Me.grpInput.Controls.Add(Me.txtNumber)
        Me.grpInput.Controls.Add(Me.btnAdd)
        Me.grpInput.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpInput.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.grpInput.Location = New System.Drawing.Point(12, 83)
        Me.grpInput.Name = "grpInput"
        Me.grpInput.Size = New System.Drawing.Size(640, 514)
        Me.grpInput.TabIndex = 1
        Me.grpInput.TabStop = False
        Me.grpInput.Text = "Enter Numerical Data"
        '
        'lstNumber
        '
        Me.lstNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstNumber.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.lstNumber.FormattingEnabled = True
        Me.lstNumber.ItemHeight = 31
        Me.lstNumber.Location = New System.Drawing.Point(180, 165)
        Me.lstNumber.Name = "lstNumber"
        Me.lstNumber.Size = New System.Drawing.Size(322, 314)
        Me.lstNumber.TabIndex = 5
        '
        'txtNumber
        '
        Me.txtNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumber.Location = New System.Drawing.Point(402, 71)
        Me.txtNumber.Name = "txtNumber"
        Me.txtNumber.Size = New System.Drawing.Size(185, 67)
        Me.txtNumber.TabIndex = 4
        '
        'btnAdd
        '
        Me.btnAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.900001!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.Location = New System.Drawing.Point(27, 81)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(333, 57)
        Me.btnAdd.TabIndex = 3
        Me.btnAdd.Text = "Add Number To List"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'grpOutput
        '
        Me.grpOutput.Controls.Add(Me.lblMedianOutput)
        Me.grpOutput.Controls.Add(Me.lblMeanOutput)
        Me.grpOutput.Controls.Add(Me.lblSmallestOutput)
        Me.grpOutput.Controls.Add(Me.lblLargestOutput)
        Me.grpOutput.Controls.Add(Me.lblMedian)
        Me.grpOutput.Controls.Add(Me.lblMean)
        Me.grpOutput.Controls.Add(Me.lblSmallest)
        Me.grpOutput.Controls.Add(Me.lblLargest)
        Me.grpOutput.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.900001!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpOutput.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.grpOutput.Location = New System.Drawing.Point(658, 92)
        Me.grpOutput.Name = "grpOutput"
        Me.grpOutput.Size = New System.Drawing.Size(611, 505)
        Me.grpOutput.TabIndex = 2
        Me.grpOutput.TabStop = False
        Me.grpOutput.Text = "Statistics"
        '
        'lblMedianOutput
        '
        Me.lblMedianOutput.BackColor = System.Drawing.Color.White
        Me.lblMedianOutput.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.lblMedianOutput.Location = New System.Drawing.Point(371, 355)
        Me.lblMedianOutput.Name = "lblMedianOutput"
        Me.lblMedianOutput.Size = New System.Drawing.Size(180, 57)
        Me.lblMedianOutput.TabIndex = 7
        '
        'lblMeanOutput
        '
        Me.lblMeanOutput.BackColor = System.Drawing.Color.White
        Me.lblMeanOutput.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.lblMeanOutput.Location = New System.Drawing.Point(371, 267)
        Me.lblMeanOutput.Name = "lblMeanOutput"
        Me.lblMeanOutput.Size = New System.Drawing.Size(180, 57)
        Me.lblMeanOutput.TabIndex = 6
        '
        'lblSmallestOutput
        '
        Me.lblSmallestOutput.BackColor = System.Drawing.Color.White
        Me.lblSmallestOutput.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.lblSmallestOutput.Location = New System.Drawing.Point(371, 181)
        Me.lblSmallestOutput.Name = "lblSmallestOutput"
        Me.lblSmallestOutput.Size = New System.Drawing.Size(180, 57)
        Me.lblSmallestOutput.TabIndex = 5
        '
        'lblLargestOutput
        '
        Me.lblLargestOutput.BackColor = System.Drawing.Color.White
        Me.lblLargestOutput.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.lblLargestOutput.Location = New System.Drawing.Point(371, 94)
        Me.lblLargestOutput.Name = "lblLargestOutput"
        Me.lblLargestOutput.Size = New System.Drawing.Size(180, 57)
        Me.lblLargestOutput.TabIndex = 4
        '
        'lblMedian
        '
        Me.lblMedian.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMedian.Location = New System.Drawing.Point(93, 355)
        Me.lblMedian.Name = "lblMedian"
        Me.lblMedian.Size = New System.Drawing.Size(272, 57)
        Me.lblMedian.TabIndex = 3
        Me.lblMedian.Text = "Median Number :"
        '
        'lblMean
        '
        Me.lblMean.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMean.Location = New System.Drawing.Point(93, 267)
        Me.lblMean.Name = "lblMean"
        Me.lblMean.Size = New System.Drawing.Size(272, 57)
        Me.lblMean.TabIndex = 2
        Me.lblMean.Text = "Mean Number :"
        '
        'lblSmallest
        '
        Me.lblSmallest.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSmallest.Location = New System.Drawing.Point(93, 181)
        Me.lblSmallest.Name = "lblSmallest"
        Me.lblSmallest.Size = New System.Drawing.Size(272, 57)
        Me.lblSmallest.TabIndex = 1
        Me.lblSmallest.Text = "Smallest Number :"
        '
        'lblLargest
        '
        Me.lblLargest.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLargest.Location = New System.Drawing.Point(93, 94)
        Me.lblLargest.Name = "lblLargest"
        Me.lblLargest.Size = New System.Drawing.Size(272, 57)
        Me.lblLargest.TabIndex = 0
        Me.lblLargest.Text = "Largest Number :"
        '
        'btnCalculate
        '
        Me.btnCalculate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalculate.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.btnCalculate.Location = New System.Drawing.Point(122, 616)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(392, 56)
        Me.btnCalculate.TabIndex = 0
        Me.btnCalculate.Text = "Calculate Statistics"
        Me.btnCalculate.UseVisualStyleBackColor = True
        '
        'btnClear
        '
        Me.btnClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.900001!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.btnClear.Location = New System.Drawing.Point(549, 616)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(216, 56)
        Me.btnClear.TabIndex = 3
        Me.btnClear.Text = "Clear"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'lblLabel
        '
        Me.lblLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.1!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLabel.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.lblLabel.Location = New System.Drawing.Point(796, 616)
        Me.lblLabel.Name = "lblLabel"
        Me.lblLabel.Size = New System.Drawing.Size(473, 56)
        Me.lblLabel.TabIndex = 4
        '
        'LblArray
        '
        Me.LblArray.Location = New System.Drawing.Point(1396, 154)
        Me.LblArray.Name = "LblArray"
        Me.LblArray.Size = New System.Drawing.Size(402, 421)
        Me.LblArray.TabIndex = 5
        '
        'frmStatistics
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(16.0!, 31.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PaleGreen
        Me.ClientSize = New System.Drawing.Size(1852, 705)
        Me.Controls.Add(Me.LblArray)
        Me.Controls.Add(Me.lblLabel)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.btnCalculate)
        Me.Controls.Add(Me.grpOutput)
        Me.Controls.Add(Me.grpInput)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmStatistics"
        Me.Text = "Statistics"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.grpInput.ResumeLayout(False)
        Me.grpInput.PerformLayout()
        Me.grpOutput.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents mnuExit As ToolStripMenuItem
    Friend WithEvents mnuRandomData As ToolStripMenuItem
    Friend WithEvents grpInput As GroupBox
    Friend WithEvents lstNumber As ListBox
    Friend WithEvents txtNumber As TextBox
    Friend WithEvents btnAdd As Button
    Friend WithEvents grpOutput As GroupBox
    Friend WithEvents btnCalculate As Button
    Friend WithEvents btnClear As Button
    Friend WithEvents lblLabel As Label
    Friend WithEvents lblMedianOutput As Label
    Friend WithEvents lblMeanOutput As Label
    Friend WithEvents lblSmallestOutput As Label
    Friend WithEvents lblLargestOutput As Label
    Friend WithEvents lblMedian As Label
    Friend WithEvents lblMean As Label
    Friend WithEvents lblSmallest As Label
    Friend WithEvents lblLargest As Label
    Friend WithEvents LblArray As Label
End Class
