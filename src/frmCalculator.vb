' Implements a button-driven calculator form that keeps one pending binary operation and evaluates
' left to right, with no operator precedence. Digit and point buttons build the entry as text in
' txtCalcEntryResult. An operator button either stores that entry in OperandHolder1 or folds it
' into the running total through CalculateTotals, then records its operation name in
' CurrentFunction. Equals folds in the last entry and clears CurrentFunction, so the next operator
' starts a new chain from the shown total. InputStatus, TotalShown and DecimalButtonClicked are
' shared by all handlers and decide whether the next key replaces, extends or recomputes the
' display, with text and Double converted implicitly both ways.
Option Explicit On
Imports System.Math

Public Class frmCalculator

    ''' <summary>
    ''' True once the current entry has a point. Operators, Equals, both clears and a backspace over
    ''' the point set it back to False.
    ''' </summary>
    Dim DecimalButtonClicked As Boolean = False
    Dim PercentageButtonClicked As Boolean = False

    ''' <summary>
    ''' True while the display holds a computed result rather than typed input. A digit then
    ''' replaces the text instead of appending, and the flag returns to False. CalculateTotals, Sq
    ''' root and 1/x set it.
    ''' </summary>
    Dim InputStatus As Boolean = False
    ''' <summary>
    ''' True when the last result shown is a total, False after Sq root or 1/x. With InputStatus it
    ''' means the display is a total that is already folded in, so another operator only changes the
    ''' pending operation, and the sign switch leaves it alone.
    ''' </summary>
    Dim TotalShown As Boolean = False
    Dim ClearCalc As Boolean = Nothing

    ''' <summary>
    ''' Left operand and running total of the chain. CalculateTotals writes each result back here.
    ''' </summary>
    Dim OperandHolder1 As Double
    ''' <summary>
    ''' Right operand, read from the display on each CalculateTotals call.
    ''' </summary>
    Dim OperandHolder2 As Double

    Dim CurrentNumber As Double = Nothing

    ''' <summary>
    ''' Name of the pending operation, matched by CalculateTotals. It starts as Nothing, which the
    ''' VB = operator treats as equal to String.Empty, so the first operator takes the store path.
    ''' </summary>
    Dim CurrentFunction As String



    ''' <summary>
    ''' Resets the two flags at startup, though both already start False.
    ''' </summary>
    Private Sub frmCalculator_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DecimalButtonClicked = False
        Me.PercentageButtonClicked = False
    End Sub

    ''' <summary>
    ''' Applies CurrentFunction to OperandHolder1 and the displayed entry, keeps the result in
    ''' OperandHolder1 and shows it. For example, OperandHolder1 = 6 with display 4 and Divide gives
    ''' 1.5. A name that matches no case leaves OperandHolder1 unchanged and just redisplays it.
    ''' </summary>
    Private Sub CalculateTotals()

        ' Implicit conversion of the text to Double. Every caller returns early on an empty
        ' display.
        Me.OperandHolder2 = txtCalcEntryResult.Text

         Select Case Me.CurrentFunction
             Case "Add"
                Me.OperandHolder1 = Me.OperandHolder1 + Me.OperandHolder2
             Case "Subtract"
                Me.OperandHolder1 = Me.OperandHolder1 - Me.OperandHolder2
             Case "Divide"
                ' Double division does not throw on a zero divisor. It yields infinity or NaN, and
                ' that is displayed.
                Me.OperandHolder1 = Me.OperandHolder1 / Me.OperandHolder2
             Case "Multiply"
                Me.OperandHolder1 = Me.OperandHolder1 * Me.OperandHolder2
             Case "PowerOf"
                 Me.OperandHolder1 = System.Math.Pow(Me.OperandHolder1, Me.OperandHolder2)
         End Select

        txtCalcEntryResult.Text = Me.OperandHolder1

        ' Marks the display as a folded total, so the next digit starts a new entry and an
        ' immediate operator only swaps CurrentFunction.
        Me.InputStatus = True
        Me.TotalShown = True

    End Sub

#Region "Numbers"

    ''' <summary>
    ''' Every digit handler follows this pattern: append to typed input, or replace a shown result
    ''' and return to typing mode.
    ''' </summary>
    Private Sub btn0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn0.Click
        If Me.InputStatus = False Then
            txtCalcEntryResult.Text &= btn0.Text
        Else
            txtCalcEntryResult.Text = btn0.Text
            Me.InputStatus = False
        End If
    End Sub

    ''' <summary>
    ''' A second point in the same entry is refused with a message box, and the text is left
    ''' unchanged.
    ''' </summary>
    Private Sub btnDecimal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDecimal.Click
        If Me.DecimalButtonClicked = False Then
            Me.DecimalButtonClicked = True
            ' A point on an empty entry or right after a result starts a new entry "0.".
            If Me.InputStatus = True OrElse txtCalcEntryResult.Text.Length = 0 Then
                txtCalcEntryResult.Text = btn0.Text
                Me.InputStatus = False
            End If
            txtCalcEntryResult.Text &= "."
        Else
            MsgBox("Error: You can only have one decimal point in a single calculation.", vbOKOnly + vbCritical, "Error")
        End If
    End Sub

    Private Sub btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1.Click
        If Me.InputStatus = False Then
            txtCalcEntryResult.Text &= btn1.Text
        Else
            txtCalcEntryResult.Text = btn1.Text
            Me.InputStatus = False
        End If
    End Sub

    Private Sub btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn2.Click
        If Me.InputStatus = False Then
            txtCalcEntryResult.Text &= btn2.Text
        Else
            txtCalcEntryResult.Text = btn2.Text
            Me.InputStatus = False
        End If
    End Sub

    Private Sub btn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn3.Click
        If Me.InputStatus = False Then
            txtCalcEntryResult.Text &= btn3.Text
        Else
            txtCalcEntryResult.Text = btn3.Text
            Me.InputStatus = False
        End If
    End Sub

    Private Sub btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn4.Click
        If Me.InputStatus = False Then
            txtCalcEntryResult.Text &= btn4.Text
        Else
            txtCalcEntryResult.Text = btn4.Text
            Me.InputStatus = False
        End If
    End Sub

    Private Sub btn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn5.Click
        If Me.InputStatus = False Then
            txtCalcEntryResult.Text &= btn5.Text
        Else
            txtCalcEntryResult.Text = btn5.Text
            Me.InputStatus = False
        End If
    End Sub

    Private Sub btn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn6.Click
        If Me.InputStatus = False Then
            txtCalcEntryResult.Text &= btn6.Text
        Else
            txtCalcEntryResult.Text = btn6.Text
            Me.InputStatus = False
        End If
    End Sub

    Private Sub btn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn7.Click
        If Me.InputStatus = False Then
            txtCalcEntryResult.Text &= btn7.Text
        Else
            txtCalcEntryResult.Text = btn7.Text
            Me.InputStatus = False
        End If

    End Sub

    Private Sub btn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn8.Click
        If Me.InputStatus = False Then
            txtCalcEntryResult.Text &= btn8.Text
        Else
            txtCalcEntryResult.Text = btn8.Text
            Me.InputStatus = False
        End If
    End Sub

    Private Sub btn9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn9.Click
        If Me.InputStatus = False Then
            txtCalcEntryResult.Text &= btn9.Text
        Else
            txtCalcEntryResult.Text = btn9.Text
            Me.InputStatus = False
        End If
    End Sub

    ''' <summary>
    ''' Same pattern, using this button's own Text.
    ''' </summary>
    Private Sub btn10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn10.Click
        If Me.InputStatus = False Then
            txtCalcEntryResult.Text &= btn10.Text
        Else
            txtCalcEntryResult.Text = btn10.Text
            Me.InputStatus = False
        End If
    End Sub
#End Region

#Region "Arithmetic"

    ''' <summary>
    ''' Example: 2 + 3 + shows 5 with Add pending. Pressing Multiply next only replaces Add, so 4 =
    ''' then gives 5 * 4 = 20.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        If txtCalcEntryResult.Text.Length = 0 Then ' Prevents empty operation
            exit sub
        End If

        ' The first operator only stores the entry. Later ones first fold in the pending
        ' operation, which CalculateTotals reads before CurrentFunction is overwritten below,
        ' unless the display is the total that the previous operator already folded in.
        If Me.CurrentFunction = String.Empty Then
            Me.OperandHolder1 = txtCalcEntryResult.Text
            ' The display is emptied so the next digits form the second operand from scratch.
            txtCalcEntryResult.Text = String.Empty
        ElseIf Me.InputStatus = False OrElse Me.TotalShown = False Then
            Me.CalculateTotals()
        End If

        Me.CurrentFunction = "Add"
        ' Each operator starts a new entry, so a point is allowed again.
        Me.DecimalButtonClicked = False
    End Sub

    ''' <summary>
    ''' Same flow as btnAdd_Click, leaving Subtract pending.
    ''' </summary>
    Private Sub btnSubtract_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSubtract.Click
        If txtCalcEntryResult.Text.Length = 0 Then
            exit sub
        End If

        If Me.CurrentFunction = String.Empty Then
            Me.OperandHolder1 = txtCalcEntryResult.Text
            txtCalcEntryResult.Text = String.Empty
        ElseIf Me.InputStatus = False OrElse Me.TotalShown = False Then
            Me.CalculateTotals()
        End If

        Me.CurrentFunction = "Subtract"
        Me.DecimalButtonClicked = False
    End Sub

    ''' <summary>
    ''' Same flow as btnAdd_Click, leaving Multiply pending.
    ''' </summary>
    Private Sub btnMultiply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMultiply.Click
        If txtCalcEntryResult.Text.Length = 0 Then
            exit sub
        End If

        If Me.CurrentFunction = String.Empty Then
            Me.OperandHolder1 = txtCalcEntryResult.Text
            txtCalcEntryResult.Text = String.Empty
        ElseIf Me.InputStatus = False OrElse Me.TotalShown = False Then
            Me.CalculateTotals()
        End If

        Me.CurrentFunction = "Multiply"
        Me.DecimalButtonClicked = False
    End Sub

    ''' <summary>
    ''' Same flow as btnAdd_Click, leaving Divide pending.
    ''' </summary>
    Private Sub btnDivide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDivide.Click
        If txtCalcEntryResult.Text.Length = 0 Then
            exit sub
        End If

        If Me.CurrentFunction = String.Empty Then
            Me.OperandHolder1 = txtCalcEntryResult.Text
            txtCalcEntryResult.Text = String.Empty
        ElseIf Me.InputStatus = False OrElse Me.TotalShown = False Then
            Me.CalculateTotals()
        End If

        Me.CurrentFunction = "Divide"
        Me.DecimalButtonClicked = False
    End Sub

    ''' <summary>
    ''' Folds the last entry into the total and ends the chain. When the display already holds a
    ''' folded total, that value is used again as the second operand: 2 + 3 + = gives 5 + 5 = 10.
    ''' </summary>
    Private Sub btnEquals_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEquals.Click
        ' Also does nothing while no operation is pending.
        If txtCalcEntryResult.Text.Length = 0 OrElse Me.CurrentFunction = String.Empty Then
            exit sub
        End If
        Me.CalculateTotals()
        ' With no operation pending, the next operator stores the shown result as a new
        ' OperandHolder1.
        Me.CurrentFunction = ""
        Me.DecimalButtonClicked = False
    End Sub

    ''' <summary>
    ''' Clears only the entry. OperandHolder1 and the pending operation remain, so a replacement
    ''' number can be typed.
    ''' </summary>
    Private Sub btnClearLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearLast.Click
        txtCalcEntryResult.Text = String.Empty
        Me.DecimalButtonClicked = False
    End Sub

    ''' <summary>
    ''' Resets the chain. InputStatus and TotalShown are left as they are; on an empty display a
    ''' digit gives the same text whether it replaces or appends.
    ''' </summary>
    Private Sub btnClearAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearAll.Click
        txtCalcEntryResult.Text = String.Empty
        Me.OperandHolder1 = 0
        Me.OperandHolder2 = 0
        Me.CurrentFunction = String.Empty
        Me.DecimalButtonClicked = False
    End Sub

#End Region

#Region "Special Functions"

    ''' <summary>
    ''' Queues a power. The next entry is the exponent: 2 X^ 3 = gives Pow(2, 3) = 8.
    ''' </summary>
    Private Sub btnPower_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPower.Click
        If txtCalcEntryResult.Text.Length = 0 Then
            exit sub
        End If

        If Me.CurrentFunction = String.Empty Then
            Me.OperandHolder1 = txtCalcEntryResult.Text
            txtCalcEntryResult.Text = String.Empty
        ElseIf Me.InputStatus = False OrElse Me.TotalShown = False Then
            Me.CalculateTotals()
        End If

        ' CalculateTotals maps this name to Math.Pow, with OperandHolder1 as the base.
        Me.CurrentFunction = "PowerOf"
        Me.DecimalButtonClicked = False
    End Sub

    Private Sub btnSquareRoot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSquareRoot.Click
        If txtCalcEntryResult.Text.Length = 0 Then
            exit sub
        End If
        ' A negative entry gives NaN from Math.Sqrt, and that text is then displayed.
        txtCalcEntryResult.Text = System.Math.Sqrt(txtCalcEntryResult.Text)
        Me.DecimalButtonClicked = False
        ' The result is the pending entry: the next digit replaces it, the next operator folds it in.
        Me.InputStatus = True
        ' Example: 9 + 16, then Sq root, then + folds in the root and shows 13, because TotalShown
        ' False sends the operator through CalculateTotals.
        Me.TotalShown = False
    End Sub

    Private Sub btnSignSwitch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSignSwitch.Click
        ' Acts only on an entry or a Sq root or 1/x result. Right after a total it does nothing.
        If Me.InputStatus = False OrElse Me.TotalShown = False Then
            If txtCalcEntryResult.Text.Length <= 0 Then
                Exit Sub
            End If

            ' The text is converted to Double, negated and written back, so "-7" becomes "7" and
            ' "0.50" becomes "0.5".
            txtCalcEntryResult.Text = -1 * txtCalcEntryResult.Text ' changes the sign (if "-" then + , if "+" then - )

           
        End If

    End Sub
    ''' <summary>
    ''' Works like Sq root: 4 becomes 0.25, the result stands as the pending entry, and a zero entry
    ''' gives infinity through Double division.
    ''' </summary>
    Private Sub btnInverse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInverse.Click
        If txtCalcEntryResult.Text.Length = 0 Then
            exit sub
        End If
        txtCalcEntryResult.Text = 1 / txtCalcEntryResult.Text
        Me.DecimalButtonClicked = False
        Me.InputStatus = True
        Me.TotalShown = False
    End Sub

    ''' <summary>
    ''' Removes the last character of whatever is shown, including a result. InputStatus is not
    ''' changed, so after a result a following digit still replaces what remains.
    ''' </summary>
    Private Sub btnBackspace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackspace.Click

        If txtCalcEntryResult.Text.Length <= 0 Then
            Exit Sub
        End If

        ' Indexing the String gives a Char, which is converted to String here.
        Dim lastChar As String = txtCalcEntryResult.Text(txtCalcEntryResult.Text.Length - 1)

        If lastChar = "." Then
            DecimalButtonClicked = False ' enables decimal usage if deleted
        End If
        Dim CalcLength As Integer = txtCalcEntryResult.Text.Length
        txtCalcEntryResult.Text = txtCalcEntryResult.Text.Remove(CalcLength - 1, 1)
        ' A lone minus sign is no number, so it goes with the last digit.
        If txtCalcEntryResult.Text = "-" Then txtCalcEntryResult.Text = String.Empty

    End Sub
#End Region


End Class
