<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Me.dgConversions = New System.Windows.Forms.DataGridView
        Me.lblConvTable = New System.Windows.Forms.Label
        Me.btnSendToCalc = New System.Windows.Forms.Button
        Me.txbTape = New System.Windows.Forms.TextBox
        Me.txbDisplay = New System.Windows.Forms.TextBox
        Me.btnMC = New System.Windows.Forms.Button
        Me.btnMR = New System.Windows.Forms.Button
        Me.btnMS = New System.Windows.Forms.Button
        Me.btnMPlus = New System.Windows.Forms.Button
        Me.btnMMinus = New System.Windows.Forms.Button
        Me.btn0 = New System.Windows.Forms.Button
        Me.btn1 = New System.Windows.Forms.Button
        Me.btn4 = New System.Windows.Forms.Button
        Me.btn7 = New System.Windows.Forms.Button
        Me.btnClearTape = New System.Windows.Forms.Button
        Me.btnSign = New System.Windows.Forms.Button
        Me.btn2 = New System.Windows.Forms.Button
        Me.btn5 = New System.Windows.Forms.Button
        Me.btn8 = New System.Windows.Forms.Button
        Me.btnBack = New System.Windows.Forms.Button
        Me.btnDecimal = New System.Windows.Forms.Button
        Me.btn3 = New System.Windows.Forms.Button
        Me.btn6 = New System.Windows.Forms.Button
        Me.btn9 = New System.Windows.Forms.Button
        Me.btnCE = New System.Windows.Forms.Button
        Me.btnAdd = New System.Windows.Forms.Button
        Me.btnSub = New System.Windows.Forms.Button
        Me.btnMult = New System.Windows.Forms.Button
        Me.btnDiv = New System.Windows.Forms.Button
        Me.btnC = New System.Windows.Forms.Button
        Me.btnEquals = New System.Windows.Forms.Button
        Me.btnInverse = New System.Windows.Forms.Button
        Me.btnPct = New System.Windows.Forms.Button
        Me.btnSqrt = New System.Windows.Forms.Button
        CType(Me.dgConversions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgConversions
        '
        Me.dgConversions.AllowUserToAddRows = False
        Me.dgConversions.AllowUserToDeleteRows = False
        Me.dgConversions.AllowUserToResizeRows = False
        Me.dgConversions.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgConversions.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgConversions.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgConversions.Location = New System.Drawing.Point(2, 19)
        Me.dgConversions.MultiSelect = False
        Me.dgConversions.Name = "dgConversions"
        Me.dgConversions.ReadOnly = True
        Me.dgConversions.Size = New System.Drawing.Size(312, 487)
        Me.dgConversions.TabIndex = 0
        '
        'lblConvTable
        '
        Me.lblConvTable.AutoSize = True
        Me.lblConvTable.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConvTable.Location = New System.Drawing.Point(-1, 3)
        Me.lblConvTable.Name = "lblConvTable"
        Me.lblConvTable.Size = New System.Drawing.Size(106, 13)
        Me.lblConvTable.TabIndex = 1
        Me.lblConvTable.Text = "Conversion Table"
        '
        'btnSendToCalc
        '
        Me.btnSendToCalc.Location = New System.Drawing.Point(2, 514)
        Me.btnSendToCalc.Name = "btnSendToCalc"
        Me.btnSendToCalc.Size = New System.Drawing.Size(312, 32)
        Me.btnSendToCalc.TabIndex = 2
        Me.btnSendToCalc.Text = "Send To Calculator >>"
        Me.btnSendToCalc.UseVisualStyleBackColor = True
        '
        'txbTape
        '
        Me.txbTape.BackColor = System.Drawing.Color.White
        Me.txbTape.Location = New System.Drawing.Point(320, 19)
        Me.txbTape.Multiline = True
        Me.txbTape.Name = "txbTape"
        Me.txbTape.ReadOnly = True
        Me.txbTape.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txbTape.Size = New System.Drawing.Size(300, 299)
        Me.txbTape.TabIndex = 3
        Me.txbTape.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txbDisplay
        '
        Me.txbDisplay.BackColor = System.Drawing.Color.White
        Me.txbDisplay.Location = New System.Drawing.Point(320, 324)
        Me.txbDisplay.Name = "txbDisplay"
        Me.txbDisplay.ReadOnly = True
        Me.txbDisplay.Size = New System.Drawing.Size(300, 20)
        Me.txbDisplay.TabIndex = 4
        Me.txbDisplay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnMC
        '
        Me.btnMC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMC.ForeColor = System.Drawing.Color.Red
        Me.btnMC.Location = New System.Drawing.Point(320, 350)
        Me.btnMC.Name = "btnMC"
        Me.btnMC.Size = New System.Drawing.Size(45, 34)
        Me.btnMC.TabIndex = 5
        Me.btnMC.Text = "MC"
        Me.btnMC.UseVisualStyleBackColor = True
        '
        'btnMR
        '
        Me.btnMR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMR.ForeColor = System.Drawing.Color.Red
        Me.btnMR.Location = New System.Drawing.Point(320, 390)
        Me.btnMR.Name = "btnMR"
        Me.btnMR.Size = New System.Drawing.Size(45, 34)
        Me.btnMR.TabIndex = 6
        Me.btnMR.Text = "MR"
        Me.btnMR.UseVisualStyleBackColor = True
        '
        'btnMS
        '
        Me.btnMS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMS.ForeColor = System.Drawing.Color.Red
        Me.btnMS.Location = New System.Drawing.Point(320, 430)
        Me.btnMS.Name = "btnMS"
        Me.btnMS.Size = New System.Drawing.Size(45, 34)
        Me.btnMS.TabIndex = 7
        Me.btnMS.Text = "MS"
        Me.btnMS.UseVisualStyleBackColor = True
        '
        'btnMPlus
        '
        Me.btnMPlus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMPlus.ForeColor = System.Drawing.Color.Red
        Me.btnMPlus.Location = New System.Drawing.Point(320, 470)
        Me.btnMPlus.Name = "btnMPlus"
        Me.btnMPlus.Size = New System.Drawing.Size(45, 34)
        Me.btnMPlus.TabIndex = 8
        Me.btnMPlus.Text = "M+"
        Me.btnMPlus.UseVisualStyleBackColor = True
        '
        'btnMMinus
        '
        Me.btnMMinus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMMinus.ForeColor = System.Drawing.Color.Red
        Me.btnMMinus.Location = New System.Drawing.Point(320, 510)
        Me.btnMMinus.Name = "btnMMinus"
        Me.btnMMinus.Size = New System.Drawing.Size(45, 34)
        Me.btnMMinus.TabIndex = 9
        Me.btnMMinus.Text = "M-"
        Me.btnMMinus.UseVisualStyleBackColor = True
        '
        'btn0
        '
        Me.btn0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn0.ForeColor = System.Drawing.Color.Blue
        Me.btn0.Location = New System.Drawing.Point(371, 510)
        Me.btn0.Name = "btn0"
        Me.btn0.Size = New System.Drawing.Size(45, 34)
        Me.btn0.TabIndex = 14
        Me.btn0.Text = "0"
        Me.btn0.UseVisualStyleBackColor = True
        '
        'btn1
        '
        Me.btn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn1.ForeColor = System.Drawing.Color.Blue
        Me.btn1.Location = New System.Drawing.Point(371, 470)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(45, 34)
        Me.btn1.TabIndex = 13
        Me.btn1.Text = "1"
        Me.btn1.UseVisualStyleBackColor = True
        '
        'btn4
        '
        Me.btn4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn4.ForeColor = System.Drawing.Color.Blue
        Me.btn4.Location = New System.Drawing.Point(371, 430)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(45, 34)
        Me.btn4.TabIndex = 12
        Me.btn4.Text = "4"
        Me.btn4.UseVisualStyleBackColor = True
        '
        'btn7
        '
        Me.btn7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn7.ForeColor = System.Drawing.Color.Blue
        Me.btn7.Location = New System.Drawing.Point(371, 390)
        Me.btn7.Name = "btn7"
        Me.btn7.Size = New System.Drawing.Size(45, 34)
        Me.btn7.TabIndex = 11
        Me.btn7.Text = "7"
        Me.btn7.UseVisualStyleBackColor = True
        '
        'btnClearTape
        '
        Me.btnClearTape.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClearTape.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnClearTape.Location = New System.Drawing.Point(371, 350)
        Me.btnClearTape.Name = "btnClearTape"
        Me.btnClearTape.Size = New System.Drawing.Size(57, 34)
        Me.btnClearTape.TabIndex = 10
        Me.btnClearTape.Text = "CT"
        Me.btnClearTape.UseVisualStyleBackColor = True
        '
        'btnSign
        '
        Me.btnSign.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSign.ForeColor = System.Drawing.Color.Purple
        Me.btnSign.Location = New System.Drawing.Point(422, 510)
        Me.btnSign.Name = "btnSign"
        Me.btnSign.Size = New System.Drawing.Size(45, 34)
        Me.btnSign.TabIndex = 19
        Me.btnSign.Text = "+/-"
        Me.btnSign.UseVisualStyleBackColor = True
        '
        'btn2
        '
        Me.btn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn2.ForeColor = System.Drawing.Color.Blue
        Me.btn2.Location = New System.Drawing.Point(422, 470)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(45, 34)
        Me.btn2.TabIndex = 18
        Me.btn2.Text = "2"
        Me.btn2.UseVisualStyleBackColor = True
        '
        'btn5
        '
        Me.btn5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn5.ForeColor = System.Drawing.Color.Blue
        Me.btn5.Location = New System.Drawing.Point(422, 430)
        Me.btn5.Name = "btn5"
        Me.btn5.Size = New System.Drawing.Size(45, 34)
        Me.btn5.TabIndex = 17
        Me.btn5.Text = "5"
        Me.btn5.UseVisualStyleBackColor = True
        '
        'btn8
        '
        Me.btn8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn8.ForeColor = System.Drawing.Color.Blue
        Me.btn8.Location = New System.Drawing.Point(422, 390)
        Me.btn8.Name = "btn8"
        Me.btn8.Size = New System.Drawing.Size(45, 34)
        Me.btn8.TabIndex = 16
        Me.btn8.Text = "8"
        Me.btn8.UseVisualStyleBackColor = True
        '
        'btnBack
        '
        Me.btnBack.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBack.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnBack.Location = New System.Drawing.Point(434, 350)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(57, 34)
        Me.btnBack.TabIndex = 15
        Me.btnBack.Text = "Back"
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'btnDecimal
        '
        Me.btnDecimal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDecimal.ForeColor = System.Drawing.Color.Blue
        Me.btnDecimal.Location = New System.Drawing.Point(473, 510)
        Me.btnDecimal.Name = "btnDecimal"
        Me.btnDecimal.Size = New System.Drawing.Size(45, 34)
        Me.btnDecimal.TabIndex = 24
        Me.btnDecimal.Text = "."
        Me.btnDecimal.UseVisualStyleBackColor = True
        '
        'btn3
        '
        Me.btn3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn3.ForeColor = System.Drawing.Color.Blue
        Me.btn3.Location = New System.Drawing.Point(473, 470)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(45, 34)
        Me.btn3.TabIndex = 23
        Me.btn3.Text = "3"
        Me.btn3.UseVisualStyleBackColor = True
        '
        'btn6
        '
        Me.btn6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn6.ForeColor = System.Drawing.Color.Blue
        Me.btn6.Location = New System.Drawing.Point(473, 430)
        Me.btn6.Name = "btn6"
        Me.btn6.Size = New System.Drawing.Size(45, 34)
        Me.btn6.TabIndex = 22
        Me.btn6.Text = "6"
        Me.btn6.UseVisualStyleBackColor = True
        '
        'btn9
        '
        Me.btn9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn9.ForeColor = System.Drawing.Color.Blue
        Me.btn9.Location = New System.Drawing.Point(473, 390)
        Me.btn9.Name = "btn9"
        Me.btn9.Size = New System.Drawing.Size(45, 34)
        Me.btn9.TabIndex = 21
        Me.btn9.Text = "9"
        Me.btn9.UseVisualStyleBackColor = True
        '
        'btnCE
        '
        Me.btnCE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCE.Location = New System.Drawing.Point(497, 350)
        Me.btnCE.Name = "btnCE"
        Me.btnCE.Size = New System.Drawing.Size(57, 34)
        Me.btnCE.TabIndex = 20
        Me.btnCE.Text = "CE"
        Me.btnCE.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.ForeColor = System.Drawing.Color.Red
        Me.btnAdd.Location = New System.Drawing.Point(524, 510)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(45, 34)
        Me.btnAdd.TabIndex = 29
        Me.btnAdd.Text = "+"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnSub
        '
        Me.btnSub.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSub.ForeColor = System.Drawing.Color.Red
        Me.btnSub.Location = New System.Drawing.Point(524, 470)
        Me.btnSub.Name = "btnSub"
        Me.btnSub.Size = New System.Drawing.Size(45, 34)
        Me.btnSub.TabIndex = 28
        Me.btnSub.Text = "-"
        Me.btnSub.UseVisualStyleBackColor = True
        '
        'btnMult
        '
        Me.btnMult.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMult.ForeColor = System.Drawing.Color.Red
        Me.btnMult.Location = New System.Drawing.Point(524, 430)
        Me.btnMult.Name = "btnMult"
        Me.btnMult.Size = New System.Drawing.Size(45, 34)
        Me.btnMult.TabIndex = 27
        Me.btnMult.Text = "*"
        Me.btnMult.UseVisualStyleBackColor = True
        '
        'btnDiv
        '
        Me.btnDiv.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDiv.ForeColor = System.Drawing.Color.Red
        Me.btnDiv.Location = New System.Drawing.Point(524, 390)
        Me.btnDiv.Name = "btnDiv"
        Me.btnDiv.Size = New System.Drawing.Size(45, 34)
        Me.btnDiv.TabIndex = 26
        Me.btnDiv.Text = "/"
        Me.btnDiv.UseVisualStyleBackColor = True
        '
        'btnC
        '
        Me.btnC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnC.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnC.Location = New System.Drawing.Point(560, 350)
        Me.btnC.Name = "btnC"
        Me.btnC.Size = New System.Drawing.Size(57, 34)
        Me.btnC.TabIndex = 25
        Me.btnC.Text = "C"
        Me.btnC.UseVisualStyleBackColor = True
        '
        'btnEquals
        '
        Me.btnEquals.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEquals.ForeColor = System.Drawing.Color.Red
        Me.btnEquals.Location = New System.Drawing.Point(575, 510)
        Me.btnEquals.Name = "btnEquals"
        Me.btnEquals.Size = New System.Drawing.Size(45, 34)
        Me.btnEquals.TabIndex = 33
        Me.btnEquals.Text = "="
        Me.btnEquals.UseVisualStyleBackColor = True
        '
        'btnInverse
        '
        Me.btnInverse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInverse.ForeColor = System.Drawing.Color.Purple
        Me.btnInverse.Location = New System.Drawing.Point(575, 470)
        Me.btnInverse.Name = "btnInverse"
        Me.btnInverse.Size = New System.Drawing.Size(45, 34)
        Me.btnInverse.TabIndex = 32
        Me.btnInverse.Text = "1/x"
        Me.btnInverse.UseVisualStyleBackColor = True
        '
        'btnPct
        '
        Me.btnPct.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPct.ForeColor = System.Drawing.Color.Purple
        Me.btnPct.Location = New System.Drawing.Point(575, 430)
        Me.btnPct.Name = "btnPct"
        Me.btnPct.Size = New System.Drawing.Size(45, 34)
        Me.btnPct.TabIndex = 31
        Me.btnPct.Text = "%"
        Me.btnPct.UseVisualStyleBackColor = True
        '
        'btnSqrt
        '
        Me.btnSqrt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSqrt.ForeColor = System.Drawing.Color.Purple
        Me.btnSqrt.Location = New System.Drawing.Point(575, 390)
        Me.btnSqrt.Name = "btnSqrt"
        Me.btnSqrt.Size = New System.Drawing.Size(45, 34)
        Me.btnSqrt.TabIndex = 30
        Me.btnSqrt.Text = "sqrt"
        Me.btnSqrt.UseVisualStyleBackColor = True
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(622, 551)
        Me.Controls.Add(Me.btnEquals)
        Me.Controls.Add(Me.btnInverse)
        Me.Controls.Add(Me.btnPct)
        Me.Controls.Add(Me.btnSqrt)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnSub)
        Me.Controls.Add(Me.btnMult)
        Me.Controls.Add(Me.btnDiv)
        Me.Controls.Add(Me.btnC)
        Me.Controls.Add(Me.btnDecimal)
        Me.Controls.Add(Me.btn3)
        Me.Controls.Add(Me.btn6)
        Me.Controls.Add(Me.btn9)
        Me.Controls.Add(Me.btnCE)
        Me.Controls.Add(Me.btnSign)
        Me.Controls.Add(Me.btn2)
        Me.Controls.Add(Me.btn5)
        Me.Controls.Add(Me.btn8)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.btn0)
        Me.Controls.Add(Me.btn1)
        Me.Controls.Add(Me.btn4)
        Me.Controls.Add(Me.btn7)
        Me.Controls.Add(Me.btnClearTape)
        Me.Controls.Add(Me.btnMMinus)
        Me.Controls.Add(Me.btnMPlus)
        Me.Controls.Add(Me.btnMS)
        Me.Controls.Add(Me.btnMR)
        Me.Controls.Add(Me.btnMC)
        Me.Controls.Add(Me.txbDisplay)
        Me.Controls.Add(Me.txbTape)
        Me.Controls.Add(Me.btnSendToCalc)
        Me.Controls.Add(Me.lblConvTable)
        Me.Controls.Add(Me.dgConversions)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(630, 585)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(630, 585)
        Me.Name = "frmMain"
        Me.Text = "Quickscore Calculator"
        CType(Me.dgConversions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dgConversions As System.Windows.Forms.DataGridView
    Friend WithEvents lblConvTable As System.Windows.Forms.Label
    Friend WithEvents btnSendToCalc As System.Windows.Forms.Button
    Friend WithEvents txbTape As System.Windows.Forms.TextBox
    Friend WithEvents txbDisplay As System.Windows.Forms.TextBox
    Friend WithEvents btnMC As System.Windows.Forms.Button
    Friend WithEvents btnMR As System.Windows.Forms.Button
    Friend WithEvents btnMS As System.Windows.Forms.Button
    Friend WithEvents btnMPlus As System.Windows.Forms.Button
    Friend WithEvents btnMMinus As System.Windows.Forms.Button
    Friend WithEvents btn0 As System.Windows.Forms.Button
    Friend WithEvents btn1 As System.Windows.Forms.Button
    Friend WithEvents btn4 As System.Windows.Forms.Button
    Friend WithEvents btn7 As System.Windows.Forms.Button
    Friend WithEvents btnClearTape As System.Windows.Forms.Button
    Friend WithEvents btnSign As System.Windows.Forms.Button
    Friend WithEvents btn2 As System.Windows.Forms.Button
    Friend WithEvents btn5 As System.Windows.Forms.Button
    Friend WithEvents btn8 As System.Windows.Forms.Button
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents btnDecimal As System.Windows.Forms.Button
    Friend WithEvents btn3 As System.Windows.Forms.Button
    Friend WithEvents btn6 As System.Windows.Forms.Button
    Friend WithEvents btn9 As System.Windows.Forms.Button
    Friend WithEvents btnCE As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnSub As System.Windows.Forms.Button
    Friend WithEvents btnMult As System.Windows.Forms.Button
    Friend WithEvents btnDiv As System.Windows.Forms.Button
    Friend WithEvents btnC As System.Windows.Forms.Button
    Friend WithEvents btnEquals As System.Windows.Forms.Button
    Friend WithEvents btnInverse As System.Windows.Forms.Button
    Friend WithEvents btnPct As System.Windows.Forms.Button
    Friend WithEvents btnSqrt As System.Windows.Forms.Button

End Class
