Imports System.Reflection
Imports System.Windows.Forms
Imports Microsoft.VisualBasic.ApplicationServices
Imports Xunit

''' <summary>
''' Each job of the calculator, through the form as the program shows it: buttons are pressed by
''' their captions ("Enter" presses the form's accept button) and the entry box is read.
''' </summary>
Public Class FormTests

    ''' <summary>
    ''' Set by the timer's tick handler when a form other than the calculator is open; xUnit makes a
    ''' new instance per test, so it starts False in each case.
    ''' </summary>
    Private boxShown As Boolean

    <Fact>
    Public Sub StartsWithTheCalculatorForm()
        ' The generated application class has no public constructor, so the True argument lets
        ' Activator call a non-public one.
        Dim app = Activator.CreateInstance(GetType(Calculator.frmCalculator).Assembly.GetType("Calculator.My.MyApplication"), True)
        Dim hidden = BindingFlags.Instance Or BindingFlags.NonPublic
        ' Calling the protected OnCreateMainForm fills the base class's MainForm property, which
        ' the assertion then reads through WindowsFormsApplicationBase.
        app.GetType().GetMethod("OnCreateMainForm", hidden).Invoke(app, Nothing)
        Assert.IsType(Of Calculator.frmCalculator)(GetType(WindowsFormsApplicationBase).GetProperty("MainForm", hidden).GetValue(app))
    End Sub

    ''' <summary>
    ''' Keys are comma-separated captions pressed in order; the optional third value says whether a
    ''' message box must open, as in "1,.,5,." where the second point keeps "1.5" and shows a box.
    ''' </summary>
    <Theory>
    <InlineData("1,2,10,0", "12100")>
    <InlineData("5,X,0,=", "0")>
    <InlineData("9,/,2,=,.,5", "0.5")>
    <InlineData(".,+,1,=", "1")>
    <InlineData("1,.,5,.", "1.5", True)>
    <InlineData("1,.,Backspace,.,5", "1.5")>
    <InlineData("6,X,2,+,3,=", "15")>
    <InlineData("9,/,2,=", "4.5")>
    <InlineData("7,-,9,=", "-2")>
    <InlineData("+,2,+,2,=", "4")>
    <InlineData("5,+,=", "")>
    <InlineData("5,-,5,-,3,=", "-3")>
    <InlineData("2,+,3,+,-,1,=", "4")>
    <InlineData("2,+,9,Sq root,+", "5")>
    <InlineData("4,+,4,Enter", "8")>
    <InlineData("2,X^,3,=", "8")>
    <InlineData("9,Sq root", "3")>
    <InlineData("2,Sq root,.,5", "0.5")>
    <InlineData("9,Sq root,0", "0")>
    <InlineData("5,+ <--> -", "-5")>
    <InlineData("9,Sq root,+ <--> -", "-3")>
    <InlineData("2,+,3,=,+ <--> -", "5")>
    <InlineData("4,1/x", "0.25")>
    <InlineData("4,1/x,2", "2")>
    <InlineData("1,2,3,Backspace", "12")>
    <InlineData("5,+ <--> -,Backspace,+", "")>
    <InlineData("5,+,3,Clear last,4,=", "9")>
    <InlineData("5,+,3,Clear all,2,+,2,=", "4")>
    Public Sub ShowsTheEntry(keys As String, expected As String, Optional errorBox As Boolean = False)
        Assert.Equal(expected, Press(keys))
        ' The entry is checked first, then whether the timer closed a box.
        Assert.Equal(errorBox, boxShown)
    End Sub

    Private Function Press(keys As String) As String
        ' A Windows Forms timer ticks only while messages are pumped, as inside a message box's
        ' modal loop, so every 200 ms the tick can close a box that a click has opened.
        Using form As New Calculator.frmCalculator(), closer As New Timer With {.Interval = 200}
            ' Closes any message box that a key opens, so that no test waits on it.
            AddHandler closer.Tick, Sub()
                                        For Each open As Form In Application.OpenForms
                                            If open IsNot form Then
                                                boxShown = True
                                                open.Close()
                                                ' Closing a form changes OpenForms, so the loop
                                                ' stops at once rather than go on enumerating it.
                                                Exit For
                                            End If
                                        Next
                                    End Sub
            form.Show()
            closer.Start()
            For Each key In keys.Split(","c)
                ' A caption with no matching button makes Find return Nothing, so the click throws
                ' and the test fails.
                If key = "Enter" Then form.AcceptButton.PerformClick() Else Find(form, key).PerformClick()
            Next
            ' Looks up the entry box by its control name among the form's own controls.
            Return form.Controls("txtCalcEntryResult").Text
        End Using
    End Function

    ''' <summary>
    ''' Searches depth-first through nested containers and returns the first button whose caption
    ''' matches exactly.
    ''' </summary>
    Private Shared Function Find(parent As Control, caption As String) As Button
        For Each child As Control In parent.Controls
            If TypeOf child Is Button AndAlso child.Text = caption Then Return child
            Dim found = Find(child, caption)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function
End Class
