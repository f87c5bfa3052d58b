<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCalculator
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCalculator))
        Me.txtCalcEntryResult = New System.Windows.Forms.TextBox
        Me.btnAdd = New System.Windows.Forms.Button
        Me.btnSubtract = New System.Windows.Forms.Button
        Me.btnMultiply = New System.Windows.Forms.Button
        Me.btnDivide = New System.Windows.Forms.Button
        Me.btnEquals = New System.Windows.Forms.Button
        Me.btn6 = New System.Windows.Forms.Button
        Me.btn7 = New System.Windows.Forms.Button
        Me.btn8 = New System.Windows.Forms.Button
        Me.btn9 = New System.Windows.Forms.Button
        Me.btn5 = New System.Windows.Forms.Button
        Me.btn4 = New System.Windows.Forms.Button
        Me.btn3 = New System.Windows.Forms.Button
        Me.btn2 = New System.Windows.Forms.Button
        Me.btn0 = New System.Windows.Forms.Button
        Me.btnDecimal = New System.Windows.Forms.Button
        Me.btn1 = New System.Windows.Forms.Button
        Me.grpNumbers = New System.Windows.Forms.GroupBox
        Me.btn10 = New System.Windows.Forms.Button
        Me.grpSpecial = New System.Windows.Forms.GroupBox
        Me.btnInverse = New System.Windows.Forms.Button
        Me.btnSignSwitch = New System.Windows.Forms.Button
        Me.btnSquareRoot = New System.Windows.Forms.Button
        Me.btnPower = New System.Windows.Forms.Button
        Me.grpClear = New System.Windows.Forms.GroupBox
        Me.btnBackspace = New System.Windows.Forms.Button
        Me.btnClearAll = New System.Windows.Forms.Button
        Me.btnClearLast = New System.Windows.Forms.Button
        Me.grpNumbers.SuspendLayout()
        Me.grpSpecial.SuspendLayout()
        Me.grpClear.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtCalcEntryResult
        '
        Me.txtCalcEntryResult.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtCalcEntryResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCalcEntryResult.Location = New System.Drawing.Point(0, 0)
        Me.txtCalcEntryResult.Name = "txtCalcEntryResult"
        Me.txtCalcEntryResult.ReadOnly = True
        Me.txtCalcEntryResult.Size = New System.Drawing.Size(458, 38)
        Me.txtCalcEntryResult.TabIndex = 0
        '
        'btnAdd
        '
        Me.btnAdd.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.Location = New System.Drawing.Point(228, 211)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(45, 33)
        Me.btnAdd.TabIndex = 1
        Me.btnAdd.Text = "+"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnSubtract
        '
        Me.btnSubtract.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSubtract.Location = New System.Drawing.Point(279, 211)
        Me.btnSubtract.Name = "btnSubtract"
        Me.btnSubtract.Size = New System.Drawing.Size(45, 33)
        Me.btnSubtract.TabIndex = 2
        Me.btnSubtract.Text = "-"
        Me.btnSubtract.UseVisualStyleBackColor = True
        '
        'btnMultiply
        '
        Me.btnMultiply.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMultiply.Location = New System.Drawing.Point(330, 211)
        Me.btnMultiply.Name = "btnMultiply"
        Me.btnMultiply.Size = New System.Drawing.Size(45, 33)
        Me.btnMultiply.TabIndex = 3
        Me.btnMultiply.Text = "X"
        Me.btnMultiply.UseVisualStyleBackColor = True
        '
        'btnDivide
        '
        Me.btnDivide.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDivide.Location = New System.Drawing.Point(381, 211)
        Me.btnDivide.Name = "btnDivide"
        Me.btnDivide.Size = New System.Drawing.Size(45, 33)
        Me.btnDivide.TabIndex = 4
        Me.btnDivide.Text = "/"
        Me.btnDivide.UseVisualStyleBackColor = True
        '
        'btnEquals
        '
        Me.btnEquals.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEquals.Location = New System.Drawing.Point(10, 250)
        Me.btnEquals.Name = "btnEquals"
        Me.btnEquals.Size = New System.Drawing.Size(434, 33)
        Me.btnEquals.TabIndex = 5
        Me.btnEquals.Text = "="
        Me.btnEquals.UseVisualStyleBackColor = True
        '
        'btn6
        '
        Me.btn6.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn6.Location = New System.Drawing.Point(159, 58)
        Me.btn6.Name = "btn6"
        Me.btn6.Size = New System.Drawing.Size(45, 33)
        Me.btn6.TabIndex = 6
        Me.btn6.Text = "6"
        Me.btn6.UseVisualStyleBackColor = True
        '
        'btn7
        '
        Me.btn7.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn7.Location = New System.Drawing.Point(6, 97)
        Me.btn7.Name = "btn7"
        Me.btn7.Size = New System.Drawing.Size(45, 33)
        Me.btn7.TabIndex = 7
        Me.btn7.Text = "7"
        Me.btn7.UseVisualStyleBackColor = True
        '
        'btn8
        '
        Me.btn8.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn8.Location = New System.Drawing.Point(57, 97)
        Me.btn8.Name = "btn8"
        Me.btn8.Size = New System.Drawing.Size(45, 33)
        Me.btn8.TabIndex = 8
        Me.btn8.Text = "8"
        Me.btn8.UseVisualStyleBackColor = True
        '
        'btn9
        '
        Me.btn9.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn9.Location = New System.Drawing.Point(108, 97)
        Me.btn9.Name = "btn9"
        Me.btn9.Size = New System.Drawing.Size(45, 33)
        Me.btn9.TabIndex = 9
        Me.btn9.Text = "9"
        Me.btn9.UseVisualStyleBackColor = True
        '
        'btn5
        '
        Me.btn5.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn5.Location = New System.Drawing.Point(108, 58)
        Me.btn5.Name = "btn5"
        Me.btn5.Size = New System.Drawing.Size(45, 33)
        Me.btn5.TabIndex = 10
        Me.btn5.Text = "5"
        Me.btn5.UseVisualStyleBackColor = True
        '
        'btn4
        '
        Me.btn4.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn4.Location = New System.Drawing.Point(57, 58)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(45, 33)
        Me.btn4.TabIndex = 11
        Me.btn4.Text = "4"
        Me.btn4.UseVisualStyleBackColor = True
        '
        'btn3
        '
        Me.btn3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn3.Location = New System.Drawing.Point(6, 58)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(45, 33)
        Me.btn3.TabIndex = 12
        Me.btn3.Text = "3"
        Me.btn3.UseVisualStyleBackColor = True
        '
        'btn2
        '
        Me.btn2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn2.Location = New System.Drawing.Point(159, 19)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(45, 33)
        Me.btn2.TabIndex = 13
        Me.btn2.Text = "2"
        Me.btn2.UseVisualStyleBackColor = True
        '
        'btn0
        '
        Me.btn0.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn0.Location = New System.Drawing.Point(6, 19)
        Me.btn0.Name = "btn0"
        Me.btn0.Size = New System.Drawing.Size(45, 33)
        Me.btn0.TabIndex = 15
        Me.btn0.Text = "0"
        Me.btn0.UseVisualStyleBackColor = True
        '
        'btnDecimal
        '
        Me.btnDecimal.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDecimal.Location = New System.Drawing.Point(57, 19)
        Me.btnDecimal.Name = "btnDecimal"
        Me.btnDecimal.Size = New System.Drawing.Size(45, 33)
        Me.btnDecimal.TabIndex = 16
        Me.btnDecimal.Text = "."
        Me.btnDecimal.UseVisualStyleBackColor = True
        '
        'btn1
        '
        Me.btn1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn1.Location = New System.Drawing.Point(108, 19)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(45, 33)
        Me.btn1.TabIndex = 17
        Me.btn1.Text = "1"
        Me.btn1.UseVisualStyleBackColor = True
        '
        'grpNumbers
        '
        Me.grpNumbers.Controls.Add(Me.btn10)
        Me.grpNumbers.Controls.Add(Me.btn0)
        Me.grpNumbers.Controls.Add(Me.btn9)
        Me.grpNumbers.Controls.Add(Me.btn3)
        Me.grpNumbers.Controls.Add(Me.btn8)
        Me.grpNumbers.Controls.Add(Me.btn4)
        Me.grpNumbers.Controls.Add(Me.btn7)
        Me.grpNumbers.Controls.Add(Me.btn1)
        Me.grpNumbers.Controls.Add(Me.btn5)
        Me.grpNumbers.Controls.Add(Me.btnDecimal)
        Me.grpNumbers.Controls.Add(Me.btn2)
        Me.grpNumbers.Controls.Add(Me.btn6)
        Me.grpNumbers.Location = New System.Drawing.Point(12, 108)
        Me.grpNumbers.Name = "grpNumbers"
        Me.grpNumbers.Size = New System.Drawing.Size(210, 136)
        Me.grpNumbers.TabIndex = 18
        Me.grpNumbers.TabStop = False
        Me.grpNumbers.Text = "Numbers"
        '
        'btn10
        '
        Me.btn10.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn10.Location = New System.Drawing.Point(159, 97)
        Me.btn10.Name = "btn10"
        Me.btn10.Size = New System.Drawing.Size(45, 33)
        Me.btn10.TabIndex = 18
        Me.btn10.Text = "10"
        Me.btn10.UseVisualStyleBackColor = True
        '
        'grpSpecial
        '
        Me.grpSpecial.Controls.Add(Me.btnInverse)
        Me.grpSpecial.Controls.Add(Me.btnSignSwitch)
        Me.grpSpecial.Controls.Add(Me.btnSquareRoot)
        Me.grpSpecial.Controls.Add(Me.btnPower)
        Me.grpSpecial.Location = New System.Drawing.Point(228, 108)
        Me.grpSpecial.Name = "grpSpecial"
        Me.grpSpecial.Size = New System.Drawing.Size(216, 97)
        Me.grpSpecial.TabIndex = 19
        Me.grpSpecial.TabStop = False
        Me.grpSpecial.Text = "Special Functions"
        '
        'btnInverse
        '
        Me.btnInverse.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInverse.Location = New System.Drawing.Point(111, 58)
        Me.btnInverse.Name = "btnInverse"
        Me.btnInverse.Size = New System.Drawing.Size(99, 33)
        Me.btnInverse.TabIndex = 23
        Me.btnInverse.Text = "1/x"
        Me.btnInverse.UseVisualStyleBackColor = True
        '
        'btnSignSwitch
        '
        Me.btnSignSwitch.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSignSwitch.Location = New System.Drawing.Point(6, 58)
        Me.btnSignSwitch.Name = "btnSignSwitch"
        Me.btnSignSwitch.Size = New System.Drawing.Size(99, 33)
        Me.btnSignSwitch.TabIndex = 22
        Me.btnSignSwitch.Text = "+ <--> -"
        Me.btnSignSwitch.UseVisualStyleBackColor = True
        '
        'btnSquareRoot
        '
        Me.btnSquareRoot.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSquareRoot.Location = New System.Drawing.Point(111, 19)
        Me.btnSquareRoot.Name = "btnSquareRoot"
        Me.btnSquareRoot.Size = New System.Drawing.Size(99, 33)
        Me.btnSquareRoot.TabIndex = 21
        Me.btnSquareRoot.Text = "Sq root"
        Me.btnSquareRoot.UseVisualStyleBackColor = True
        '
        'btnPower
        '
        Me.btnPower.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPower.Location = New System.Drawing.Point(6, 19)
        Me.btnPower.Name = "btnPower"
        Me.btnPower.Size = New System.Drawing.Size(99, 33)
        Me.btnPower.TabIndex = 20
        Me.btnPower.Text = "X^"
        Me.btnPower.UseVisualStyleBackColor = True
        '
        'grpClear
        '
        Me.grpClear.Controls.Add(Me.btnBackspace)
        Me.grpClear.Controls.Add(Me.btnClearAll)
        Me.grpClear.Controls.Add(Me.btnClearLast)
        Me.grpClear.Location = New System.Drawing.Point(12, 44)
        Me.grpClear.Name = "grpClear"
        Me.grpClear.Size = New System.Drawing.Size(434, 58)
        Me.grpClear.TabIndex = 20
        Me.grpClear.TabStop = False
        Me.grpClear.Text = "Clear"
        '
        'btnBackspace
        '
        Me.btnBackspace.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBackspace.Location = New System.Drawing.Point(6, 19)
        Me.btnBackspace.Name = "btnBackspace"
        Me.btnBackspace.Size = New System.Drawing.Size(136, 33)
        Me.btnBackspace.TabIndex = 20
        Me.btnBackspace.Text = "Backspace"
        Me.btnBackspace.UseVisualStyleBackColor = True
        '
        'btnClearAll
        '
        Me.btnClearAll.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClearAll.Location = New System.Drawing.Point(290, 19)
        Me.btnClearAll.Name = "btnClearAll"
        Me.btnClearAll.Size = New System.Drawing.Size(136, 33)
        Me.btnClearAll.TabIndex = 19
        Me.btnClearAll.Text = "Clear all"
        Me.btnClearAll.UseVisualStyleBackColor = True
        '
        'btnClearLast
        '
        Me.btnClearLast.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClearLast.Location = New System.Drawing.Point(148, 19)
        Me.btnClearLast.Name = "btnClearLast"
        Me.btnClearLast.Size = New System.Drawing.Size(136, 33)
        Me.btnClearLast.TabIndex = 18
        Me.btnClearLast.Text = "Clear last"
        Me.btnClearLast.UseVisualStyleBackColor = True
        '
        'frmCalculator
        '
        Me.AcceptButton = Me.btnEquals
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(458, 295)
        Me.Controls.Add(Me.grpClear)
        Me.Controls.Add(Me.grpSpecial)
        Me.Controls.Add(Me.grpNumbers)
        Me.Controls.Add(Me.btnEquals)
        Me.Controls.Add(Me.btnDivide)
        Me.Controls.Add(Me.btnMultiply)
        Me.Controls.Add(Me.btnSubtract)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.txtCalcEntryResult)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmCalculator"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Calculator"
        Me.grpNumbers.ResumeLayout(False)
        Me.grpSpecial.ResumeLayout(False)
        Me.grpClear.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtCalcEntryResult As System.Windows.Forms.TextBox
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnSubtract As System.Windows.Forms.Button
    Friend WithEvents btnMultiply As System.Windows.Forms.Button
    Friend WithEvents btnDivide As System.Windows.Forms.Button
    Friend WithEvents btnEquals As System.Windows.Forms.Button
    Friend WithEvents btn6 As System.Windows.Forms.Button
    Friend WithEvents btn7 As System.Windows.Forms.Button
    Friend WithEvents btn8 As System.Windows.Forms.Button
    Friend WithEvents btn9 As System.Windows.Forms.Button
    Friend WithEvents btn5 As System.Windows.Forms.Button
    Friend WithEvents btn4 As System.Windows.Forms.Button
    Friend WithEvents btn3 As System.Windows.Forms.Button
    Friend WithEvents btn2 As System.Windows.Forms.Button
    Friend WithEvents btn0 As System.Windows.Forms.Button
    Friend WithEvents btnDecimal As System.Windows.Forms.Button
    Friend WithEvents btn1 As System.Windows.Forms.Button
    Friend WithEvents grpNumbers As System.Windows.Forms.GroupBox
    Friend WithEvents grpSpecial As System.Windows.Forms.GroupBox
    Friend WithEvents btnSignSwitch As System.Windows.Forms.Button
    Friend WithEvents btnSquareRoot As System.Windows.Forms.Button
    Friend WithEvents btnPower As System.Windows.Forms.Button
    Friend WithEvents btnInverse As System.Windows.Forms.Button
    Friend WithEvents grpClear As System.Windows.Forms.GroupBox
    Friend WithEvents btnClearLast As System.Windows.Forms.Button
    Friend WithEvents btnClearAll As System.Windows.Forms.Button
    Friend WithEvents btnBackspace As System.Windows.Forms.Button
    Friend WithEvents btn10 As System.Windows.Forms.Button

End Class
