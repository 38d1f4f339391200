''' <summary>
''' Keeps an ordered list of names in a resizable array, edited through buttons for add, delete,
''' move and reset; each of those handlers (when its input passes the check) and the form's load
''' call displayList to rewrite the text box as a 1-based numbered list. Handlers turn the user's
''' 1-based positions into 0-based indexes and check them against the array's upper bound before
''' calling moveName or delName, so those helpers assume valid indexes.
''' </summary>
Public Class Form1

    Dim nameList() As String = {"Alice Turner", "Brian Holt", "Carl Dennis", "Diana Rowe", "Evan Marsh"}

    Private Sub ResetButton_Click(ByVal sender As System.Object, _
         ByVal e As System.EventArgs) Handles ResetButton.Click

        ' ReDim drops any added names and restores exactly five slots before refilling them.
        ReDim nameList(4)
        nameList(0) = "Alice Turner"
        nameList(1) = "Brian Holt"
        nameList(2) = "Carl Dennis"
        nameList(3) = "Diana Rowe"
        nameList(4) = "Evan Marsh"
        displayList()

    End Sub

    ''' <summary>
    ''' Moves the name at index x to index y and shifts the names between them one slot toward x.
    ''' E.g. with A,B,C,D,E, x=0,y=2 gives B,C,A,D,E, and x=3,y=1 gives A,D,B,C,E.
    ''' </summary>
    Sub moveName(ByVal x As Integer, ByVal y As Integer)
        Dim temp As String = nameList(y)
        Dim temp2 As String
        nameList(y) = nameList(x)
        If x < y Then
            ' Walks down from y-1, passing the displaced value along so each slot takes the one
            ' that was above it.
            For i = y - 1 To x Step -1
                temp2 = nameList(i)
                nameList(i) = temp
                temp = temp2
            Next i
        Else
            For f = x - 1 To y + 1 Step -1
                nameList(f + 1) = nameList(f)
            Next
            nameList(y + 1) = temp
        End If
    End Sub

    Sub addName(ByVal newName As String)
        Dim highNum As Integer = nameList.GetUpperBound(0)
        ReDim Preserve nameList(highNum + 1)
        nameList(highNum + 1) = newName
    End Sub

    Sub displayList()
        displayBox.Text = ""
        Dim maxNum As Integer = nameList.GetUpperBound(0)
        For f = 0 To maxNum
            displayBox.Text &= f + 1 & ". " & nameList(f) & vbNewLine
        Next

    End Sub

    Sub fillGap(ByVal x As Integer)

        Dim maxNum As Integer = nameList.GetUpperBound(0)
        For j = x + 1 To maxNum
            nameList(j - 1) = nameList(j)
            nameList(j) = ""
        Next

        ' Drops the last slot, now a duplicate; with one name left the bound becomes -1, an empty
        ' array that displayList and addName still handle.
        ReDim Preserve nameList(maxNum - 1)

    End Sub

    Sub delName(ByVal x As Integer)
        nameList(x) = ""
        fillGap(x)
    End Sub

    Private Sub addButton_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles addButton.Click

        addName(nameBox.Text)
        nameBox.Text = ""
        displayList()

    End Sub

    Private Sub moveButton_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles moveButton.Click

        ' OrElse short-circuits, so CInt only runs once IsNumeric has passed for both boxes.
        If Not IsNumeric(nameX.Text) OrElse Not IsNumeric(nameY.Text) OrElse _
            CInt(nameX.Text) - 1 < 0 OrElse CInt(nameX.Text) - 1 > nameList.GetUpperBound(0) OrElse _
            CInt(nameY.Text) - 1 < 0 OrElse CInt(nameY.Text) - 1 > nameList.GetUpperBound(0) Then
            statusBox.Text = "OUT OF BOUNDS!"
        Else
            If CInt(nameX.Text) <> CInt(nameY.Text) Then
                moveName(CInt(nameX.Text) - 1, CInt(nameY.Text) - 1)
            End If
            displayList()
        End If
        nameX.Text = ""
        nameY.Text = ""
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles MyBase.Load
        displayList()
    End Sub

    Private Sub delButton_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles delButton.Click
        If Not IsNumeric(delBox.Text) OrElse _
            CInt(delBox.Text) - 1 < 0 OrElse CInt(delBox.Text) - 1 > nameList.GetUpperBound(0) Then
            statusBox.Text = "OUT OF BOUNDS!"
        Else
            delName(CInt(delBox.Text) - 1)
            displayList()
        End If
        delBox.Text = ""
    End Sub
End Class
