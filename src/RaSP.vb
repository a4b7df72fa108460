''' <summary>
''' Shows a grid of seats as rectangles and, on each key press, marks one random unmarked seat
''' black; once every seat is marked, the next key press clears them all. SeatList holds a Seat
''' value per cell with its position and picked flag. Paint multiplies those positions by the cell
''' sizes UpLeftX and UpLeftY, which the size handler derives from the form size and the row and
''' column counts. Editing either count reruns the Load handler to rebuild the grid, then recomputes
''' cell sizes and repaints.
''' </summary>
Public Class RaSP
    Public RowNum As Integer = 6, ColNum As Integer = 5, UpLeftX As Integer = CInt(Size.Width / (RowNum + 1)), UpLeftY As Integer = CInt(Size.Height / (ColNum + 1))
    Public SeatList(,) As Seat

    ''' <summary>
    ''' Returns False at the first unpicked seat, so True means every seat is picked.
    ''' </summary>
    Function IsFull(ByRef ArrayOSeat(,) As Seat) As Boolean
        For i As Integer = 0 To ArrayOSeat.GetLength(0) - 1
            For k As Integer = 0 To ArrayOSeat.GetLength(1) - 1
                If ArrayOSeat(i, k).IsPicked = False Then Return False
            Next
        Next

        Return True
    End Function

    Private Sub RaSP_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' ReDim replaces the whole array, so a rebuild after a count change drops all earlier
        ' picks.
        ReDim SeatList(RowNum - 1, ColNum - 1)

        For i As Integer = 0 To RowNum - 1
            For k As Integer = 0 To ColNum - 1
                SeatList(i, k) = New Seat(i, k, False)
            Next
        Next

        RowNumToolStripComboBox.Text = RowNum
        ColNumToolStripComboBox.Text = ColNum
    End Sub


    Private Sub RaSP_Paint(sender As Object, e As PaintEventArgs) Handles MyBase.Paint
        For i As Integer = 0 To SeatList.GetLength(0) - 1
            For k As Integer = 0 To SeatList.GetLength(1) - 1
                With SeatList(i, k)
                    ' The first index sets x and the second sets y. With width 700 and RowNum 6,
                    ' UpLeftX is 100, so seat (2, k) starts at x 200 and is 90 wide, leaving a
                    ' 10-pixel gap.
                    e.Graphics.FillRectangle(.Draw, .xPos * UpLeftX, .yPos * UpLeftY, UpLeftX - 10, UpLeftY - 10)
                End With
            Next
        Next
    End Sub

    Private Sub RaSP_KeyPress(sender As Object, e As KeyPressEventArgs) Handles MyBase.KeyPress
        Dim rand As New Random, xRan As Integer, yRan As Integer, RollCount As Integer

        Do
            xRan = rand.Next(SeatList.GetLength(0))
            yRan = rand.Next(SeatList.GetLength(1))
            RollCount += 1

            ' This is checked inside the retry loop because no draw could leave it once every seat
            ' is picked; that press clears all seats instead of picking one.
            If IsFull(SeatList) = True Then
                For i As Integer = 0 To SeatList.GetLength(0) - 1
                    For k As Integer = 0 To SeatList.GetLength(1) - 1
                        ' Seat is a structure, so this assigns the array element itself.
                        SeatList(i, k).IsPicked = False
                    Next
                Next

                Refresh()
                Exit Sub
            End If
        Loop While SeatList(xRan, yRan).IsPicked = True

        SeatList(xRan, yRan).IsPicked = True
        Refresh()
    End Sub

    Private Sub RaSP_SizeChanged(sender As Object, e As EventArgs) Handles MyBase.SizeChanged
        UpLeftX = CInt(Size.Width / (RowNum + 1))
        UpLeftY = CInt(Size.Height / (ColNum + 1))
        Refresh()
    End Sub

    Private Sub RowNumToolStripComboBox_TextChanged(sender As Object, e As EventArgs) Handles RowNumToolStripComboBox.TextChanged
        RowNum = CInt(Val(RowNumToolStripComboBox.Text))
        ' Reruns the Load handler to rebuild SeatList at the new size, then the size handler to
        ' recompute cell sizes for it.
        MyBase.OnLoad(EventArgs.Empty)
        OnSizeChanged(EventArgs.Empty)
        Refresh()
    End Sub

    Private Sub ColNumToolStripComboBox_TextChanged(sender As Object, e As EventArgs) Handles ColNumToolStripComboBox.TextChanged
        ColNum = CInt(Val(ColNumToolStripComboBox.Text))
        MyBase.OnLoad(EventArgs.Empty)
        OnSizeChanged(EventArgs.Empty)
        Refresh()
    End Sub

    Structure Seat
        Sub New(ByVal _xPos As Integer, ByVal _yPos As Integer, ByVal _IsPicked As Boolean)
            xPos = _xPos
            yPos = _yPos
            IsPicked = _IsPicked
        End Sub

        Public xPos As Integer, yPos As Integer, IsPicked As Boolean

        Function Draw() As Brush
            If IsPicked = True Then
                Return Brushes.Black
            ElseIf IsPicked = False Then
                Return Brushes.White
            Else
                Return Brushes.Red
            End If
        End Function
    End Structure
End Class
