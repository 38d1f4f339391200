''' <summary>
''' Drives Form1 the way a user would, by filling its text boxes and clicking its buttons, then
''' compares the numbered list in displayBox with the expected text. xUnit builds a new instance for
''' each test, so every test starts from a newly shown form with the five opening names, and Dispose
''' closes it afterwards. The Add, Delete and Move helpers set their input boxes before clicking,
''' and Listed builds the expected display text.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    Private Const A = "Alice Turner", B = "Brian Holt", C = "Carl Dennis", D = "Diana Rowe", E = "Evan Marsh"

    Private ReadOnly form As New ReallyDifficultProgrammingExercise.Form1()

    Public Sub New()
        ' The form is shown because Button.PerformClick raises Click only when the button can be
        ' selected, which needs a visible form.
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    ''' <summary>
    ''' Numbers the names from 1 and ends every entry with a newline, so Listed("X", "Y") gives "1.
    ''' X", newline, "2. Y", newline, and no names gives "".
    ''' </summary>
    Private Shared Function Listed(ParamArray names As String()) As String
        Dim text As String = ""
        For i = 0 To names.Length - 1
            text &= i + 1 & ". " & names(i) & vbNewLine
        Next
        Return text
    End Function

    Private Sub Add(name As String)
        form.nameBox.Text = name
        form.addButton.PerformClick()
    End Sub

    Private Sub Delete(position As String)
        form.delBox.Text = position
        form.delButton.PerformClick()
    End Sub

    Private Sub Move(x As String, y As String)
        form.nameX.Text = x
        form.nameY.Text = y
        form.moveButton.PerformClick()
    End Sub

    <Fact>
    Public Sub OpeningListsTheFiveNames()
        Assert.Equal(Listed(A, B, C, D, E), form.displayBox.Text)
    End Sub

    <Fact>
    Public Sub AddNameAppendsTheNextEntryAndClearsTheBox()
        Add("Fay Lee")
        Assert.Equal(Listed(A, B, C, D, E, "Fay Lee"), form.displayBox.Text)
        Assert.Equal("", form.nameBox.Text)
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheEntryAndMovesTheRestUp()
        Delete("2")
        Assert.Equal(Listed(A, C, D, E), form.displayBox.Text)
        Assert.Equal("", form.delBox.Text)
    End Sub

    <Fact>
    Public Sub DeletingEveryEntryLeavesAnEmptyListThatAddStartsAgain()
        ' Each delete moves the rest up, so deleting position 1 five times removes all five
        ' entries.
        For i = 1 To 5
            Delete("1")
        Next
        Assert.Equal("", form.displayBox.Text)
        Add("Fay Lee")
        Assert.Equal(Listed("Fay Lee"), form.displayBox.Text)
    End Sub

    ''' <summary>
    ''' Moving 1 to 3 puts A after C, moving 5 to 2 puts E second, and " 3" with a leading space
    ''' still leaves the order unchanged.
    ''' </summary>
    <Theory>
    <InlineData("1", "3", New String() {B, C, A, D, E})>
    <InlineData("5", "2", New String() {A, E, B, C, D})>
    <InlineData("3", " 3", New String() {A, B, C, D, E})>
    Public Sub MovePutsEntryXAtPlaceYAndShiftsThoseBetween(x As String, y As String, expected As String())
        Move(x, y)
        Assert.Equal(Listed(expected), form.displayBox.Text)
        Assert.Equal("", form.nameX.Text & form.nameY.Text)
    End Sub

    <Fact>
    Public Sub ResetBringsBackTheFiveNamesInTheirFirstOrder()
        Add("Fay Lee")
        Delete("1")
        Move("4", "2")
        form.ResetButton.PerformClick()
        Assert.Equal(Listed(A, B, C, D, E), form.displayBox.Text)
    End Sub

    ''' <summary>
    ''' Positions 0 and 6 fall just outside the five entries, while "" and "x" are not numbers.
    ''' </summary>
    <Theory>
    <InlineData("0", "2")>
    <InlineData("6", "2")>
    <InlineData("2", "0")>
    <InlineData("2", "6")>
    <InlineData("", "2")>
    <InlineData("2", "x")>
    Public Sub MoveOutsideTheListOrNotANumberIsRefused(x As String, y As String)
        Move(x, y)
        Assert.Equal(Listed(A, B, C, D, E), form.displayBox.Text)
        Assert.Equal("OUT OF BOUNDS!", form.statusBox.Text)
        Assert.Equal("", form.nameX.Text & form.nameY.Text)
    End Sub

    <Theory>
    <InlineData("0")>
    <InlineData("6")>
    <InlineData("x")>
    Public Sub DeleteOutsideTheListOrNotANumberIsRefused(position As String)
        Delete(position)
        Assert.Equal(Listed(A, B, C, D, E), form.displayBox.Text)
        Assert.Equal("OUT OF BOUNDS!", form.statusBox.Text)
        Assert.Equal("", form.delBox.Text)
    End Sub
End Class
