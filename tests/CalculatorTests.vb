' Mono's Windows Forms wants one form at a time, so the tests run one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives a shown frmCalculator by clicking its buttons, found by their captions, and reads the
''' display.
''' </summary>
Public Class CalculatorTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of the test class for each test, so every test starts from a
    ''' fresh calculator with an empty display and no pending operation.
    ''' </summary>
    Private ReadOnly form As New frmCalculator()

    Public Sub New()
        ' Showing the form makes its buttons visible. PerformClick raises Click only on a button
        ' that can be selected.
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    ''' <summary>
    ''' Clicks the buttons with these captions in order and returns what the display shows.
    ''' </summary>
    Private Function Press(ParamArray captions As String()) As String
        For Each caption In captions
            ' FindButton returns Nothing for an unknown caption, so a misspelled caption fails the
            ' test with a NullReferenceException.
            FindButton(form, caption).PerformClick()
        Next
        Return form.txtCalcEntryResult.Text
    End Function

    Private Shared Function FindButton(parent As Control, caption As String) As Button
        ' Searches depth-first through nested containers, so buttons inside panels or group boxes
        ' are found. The first match in Controls order wins.
        For Each child As Control In parent.Controls
            If TypeOf child Is Button AndAlso child.Text = caption Then Return CType(child, Button)
            Dim found = FindButton(child, caption)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Presses the buttons while a timer closes each message box that opens, and returns the
    ''' titles of the boxes it closed.
    ''' </summary>
    Private Function PressClosingBoxes(ParamArray captions As String()) As List(Of String)
        Dim closed As New List(Of String)
        ' A Windows Forms timer ticks on the UI thread, so it still fires while a message box's
        ' modal loop blocks the click below.
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    ' ToList takes a snapshot because closing a box changes Application.OpenForms.
                    ' Every open form except the calculator counts as a box.
                    For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot form).ToList()
                        closed.Add(box.Text)
                        box.Close()
                    Next
                End Sub
            timer.Start()
            Press(captions)
        End Using
        ' An empty list means no message box appeared.
        Return closed
    End Function

    <Fact>
    Public Sub DigitsAppendAndZeroNeverLeads()
        Assert.Equal("", Press("0"))
        Assert.Equal("12300", Press("1", "2", "3", "0", "0"))
        ' The button captioned "10" appends both characters to the entry.
        Assert.Equal("1230010", Press("10"))
    End Sub

    <Fact>
    Public Sub DigitAfterResultStartsNewEntry()
        Assert.Equal("7", Press("2", "+", "5", "="))
        Assert.Equal("4", Press("4"))
        ' 4 / 8 gives 0.5, and the point after that result starts a new entry, "0.".
        Assert.Equal("0.", Press("/", "8", "=", "."))
    End Sub

    <Fact>
    Public Sub SecondDecimalPointShowsErrorAndIsIgnored()
        Assert.Equal("2.5", Press("2", ".", "5"))
        Assert.Equal({"Error"}, PressClosingBoxes("."))
        Assert.Equal("2.5", form.txtCalcEntryResult.Text)
        Assert.Equal("0.", Press("Clear all", "."))
        ' After the entry "0.", the operator leaves the display empty.
        Assert.Equal("", Press("+"))
    End Sub

    <Fact>
    Public Sub OperatorsKeepRunningTotal()
        ' The second "+" applies the pending one: 2 + 3 shows 5.
        Assert.Equal("5", Press("2", "+", "3", "+"))
        Assert.Equal("9", Press("4", "="))
        Assert.Equal("6", Press("-", "3", "="))
        Assert.Equal("24", Press("X", "4", "="))
        Assert.Equal("3", Press("/", "8", "="))
        ' 5 - 5 gives 0, then 0 - 3 gives -3.
        Assert.Equal("-3", Press("Clear all", "5", "-", "5", "-", "3", "="))
    End Sub

    <Fact>
    Public Sub PowerOf()
        Assert.Equal("9", Press("3", "X^", "2", "="))
    End Sub

    <Fact>
    Public Sub SquareRoot()
        Assert.Equal("4", Press("1", "6", "Sq root"))
        Assert.Equal("5", Press("5"))
    End Sub

    <Fact>
    Public Sub Inverse()
        Assert.Equal("0.25", Press("4", "1/x"))
        Assert.Equal("0.5", Press(".", "5"))
    End Sub

    <Fact>
    Public Sub SignSwitchLeavesHeldOperand()
        ' Only the entry 3 becomes -3. The held 5 is kept, so 5 + -3 = 2.
        Assert.Equal("2", Press("5", "+", "3", "+ <--> -", "="))
        Press("Clear all")
        Assert.Equal("2", Press("3", "+ <--> -", "+", "5", "="))
    End Sub

    <Fact>
    Public Sub BackspaceOverPointAllowsNewPoint()
        Assert.Equal("2.", Press("2", ".", "5", "Backspace"))
        ' The second Backspace removes the point, so the new point opens no box.
        Assert.Empty(PressClosingBoxes("Backspace", "."))
        Assert.Equal("2.", form.txtCalcEntryResult.Text)
        Assert.Equal("", Press("Clear all", "5", "+ <--> -", "Backspace"))
    End Sub

    <Fact>
    Public Sub ClearLastKeepsPendingOperation()
        ' Clear last drops only the 9. The pending "2 +" stays, giving 2 + 3 = 5.
        Assert.Equal("5", Press("2", "+", "9", "Clear last", "3", "="))
    End Sub

    <Fact>
    Public Sub ClearAllStartsNewChain()
        ' Clear all also drops "2 +", so only 3 + 4 counts.
        Assert.Equal("7", Press("2", "+", "9", "Clear all", "3", "+", "4", "="))
    End Sub

End Class

Public Class StartTests

    <Fact>
    Public Sub EntryPointRunsCalculatorForm()
        Dim started As Form = Nothing
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    ' Records the first open form and closes it. This lets the invoked entry point
                    ' finish.
                    started = Application.OpenForms.Cast(Of Form)().FirstOrDefault()
                    started?.Close()
                End Sub
            timer.Start()
            ' With Nothing as arguments, Invoke suits only an entry point that takes no
            ' parameters.
            GetType(frmCalculator).Assembly.EntryPoint.Invoke(Nothing, Nothing)
        End Using
        Assert.IsType(Of frmCalculator)(started)
    End Sub

End Class
