Public Class Form1

    ''' <summary>
    ''' A zero first operand with no pending operator makes btnOperator_Click take the display as
    ''' the first operand.
    ''' </summary>
    Private sngOp1 As Single = 0
    Private sngOp2 As Single = 0
    Private strOperator As String = Nothing
    Private blnNewOp As Boolean = True

    Public Shared Sub Main()
        System.Windows.Forms.Application.Run(New Form1)
    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub btnNumber_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn0.Click, btn1.Click, btn2.Click, btn3.Click, btn4.Click, btn5.Click, btn6.Click, btn7.Click, btn8.Click, btn9.Click, btnDot.Click
        ' This is the event procedure for handling all numeric button clicks

        ' Holds a reference to the Button object that raised the click event
        Dim butTemp As Button
        ' The appended text comes from Tag, not Text, so each button's Tag must hold its
        ' character.
        butTemp = sender
        ' After start, Clear or an operator, the first key replaces the display, overwriting the
        ' "0" or the last result.
        If blnNewOp = True Then
            ' Display the first number in the calculation
            ' Remove the zero when inputing the first number
            txtDisplay.Text = butTemp.Tag
            blnNewOp = False
        Else
            ' Display the next digit in the calculation
            txtDisplay.Text = txtDisplay.Text & butTemp.Tag
        End If

    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        ' This is the event procedure for handling the Clear button click.
        ' Reset all variables
        txtDisplay.Text = "0"
        sngOp1 = 0
        sngOp2 = 0
        blnNewOp = True
        strOperator = Nothing
    End Sub

    Private Sub btnOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOff.Click
        ' End the application
        End
    End Sub

    Private Sub btnOperator_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPlus.Click, btnMinus.Click, btnTimes.Click, btnDivide.Click, btnEqual.Click
        ' This is the event procedure for handling all operator buttons

        ' Holds a reference to the Button object that raised the click event
        Dim butTemp As Button

        ' Check to see if two operands are present
        If sngOp1 = 0 And strOperator = Nothing Or strOperator = "=" Then
            ' If the first operand is zero, then get the value from the screen so
            ' that the user can change it before completing the operation
            sngOp1 = Val(txtDisplay.Text)
        Else
            ' Store the second operand
            sngOp2 = Val(txtDisplay.Text)

            ' The screen value will be changed as a result of the completed arithmetic op.
            sngOp1 = Calculate(sngOp1, sngOp2, strOperator)
            txtDisplay.Text = sngOp1.ToString(Globalization.CultureInfo.InvariantCulture)
        End If

        ' Store the operator button tag
        butTemp = sender
        ' The operator is stored only after any pending calculation, so the previous operator is
        ' applied first: 2 + 3 X shows 5, then 4 = shows 20.
        strOperator = butTemp.Tag

        ' The operator button has been clicked in anticipation of a second operand
        ' Or that the calculation is complete.
        blnNewOp = True

    End Sub

    Function Calculate(ByVal sngFirstOperand As Single, ByVal sngSecondOperand As Single, ByVal strOperator As String) As Single
        ' This procedure calculates the value for the specified operator and retunrs it to the caller.

        Select Case strOperator
            Case "+"
                Calculate = sngFirstOperand + sngSecondOperand
            Case "-"
                Calculate = sngFirstOperand - sngSecondOperand
            ' This matches the Tag "X" of btnTimes, not "*", so each case must match a button Tag
            ' exactly.
            Case "X"
                Calculate = sngFirstOperand * sngSecondOperand
            Case "/"
                ' Single division by zero gives Infinity or NaN rather than an exception.
                Calculate = sngFirstOperand / sngSecondOperand
            ' Any other operator leaves the function's default return value of 0.
            Case Else
        End Select

    End Function

End Class
