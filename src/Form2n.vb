''' <summary>
''' Edits a list of lines in a grid whose column 2 holds each line's text, column 1 a row number,
''' and column 0 a clickable cell that flips its row's text cell between a black and a white
''' background. Lines are loaded from and saved to files chosen in open and save dialogs. The
''' dialog's filter index picks the mode: either plain text, or each line passed through
''' MainModule.MainClass.Code1. Menu commands walk the rows by moving the current cell down until
''' the index runs past the end. A custom sort orders the number column by value.
''' </summary>
Public Class Form2n
    Private Sub Dgv_main_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles Dgv_main.CellContentClick
        On Error Resume Next
        If e.ColumnIndex > 0 Then
            Exit Sub
        End If
        ' Clicks outside column 0 returned above, so with the current cell in column 0 this
        ' targets the text cell, column 2, of that row.
        Dim csi% = Dgv_main.CurrentCell.ColumnIndex + 2
        Dim cri% = Dgv_main.CurrentCell.RowIndex
        ' A cell never coloured has an unnamed empty back colour, so it counts as white and turns
        ' black on its first click; black, or any other named colour, turns white.
        If Dgv_main.Item(csi, cri).Style.BackColor = Color.White Or Dgv_main.Item(csi, cri).Style.BackColor.IsNamedColor = False Then
            Dgv_main.Item(csi, cri).Style.BackColor = Color.Black
        Else
            Dgv_main.Item(csi, cri).Style.BackColor = Color.White
        End If
        Dgv_main.InvalidateCell(csi, cri)
    End Sub

    Private Sub WriteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WriteToolStripMenuItem.Click
        If Sfd_main.ShowDialog() <> DialogResult.OK Then Exit Sub
        If Sfd_main.FileName = "" Or Sfd_main.FileName = Nothing Then
            Exit Sub
        End If
        FileOpen(2, Sfd_main.FileName, OpenMode.Output)
        ' Row 0 is written before the loop, which then steps down one row at a time until the new
        ' row at the end, or until indexing past the last row throws. An empty cell is written as an
        ' empty line.
        Dgv_main.CurrentCell = Dgv_main(2, 0)

        ' Filter index 1 sends each value through Code1 with True and adds a space before the line
        ' break; index 2 writes the value unchanged. Any other index writes nothing, though the
        ' loop still walks every row.
        Select Case Sfd_main.FilterIndex
            Case 1 'binary
                Dim mcd As New MainModule.MainClass
                Print(2, mcd.Code1(True, Convert.ToString(Dgv_main.CurrentCell.Value)) + " " + vbCrLf)
            Case 2 'text
                Print(2, Dgv_main.CurrentCell.Value + vbCrLf)
        End Select
        Do
            Try
                Dgv_main.CurrentCell = Dgv_main(2, Dgv_main.CurrentCell.RowIndex + 1)
            Catch ex As ArgumentOutOfRangeException
                Exit Do
            End Try
            ' The trailing new row holds no line, so reaching it ends output rather than writing
            ' an extra line.
            If Dgv_main.CurrentCell.OwningRow.IsNewRow Then Exit Do
            Select Case Sfd_main.FilterIndex
                Case 1 'binary
                    Try
                        Dim mcd As New MainModule.MainClass
                        Print(2, mcd.Code1(True, Convert.ToString(Dgv_main.CurrentCell.Value)) + " " + vbCrLf)
                    Catch ex As NullReferenceException
                        Exit Do
                    End Try
                Case 2 'text
                    Print(2, Dgv_main.CurrentCell.Value + vbCrLf)
            End Select

        Loop
        FileClose(2)
        Sfd_main.Dispose()
    End Sub


    Private Sub ReadToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReadToolStripMenuItem.Click
        If Ofd_main.ShowDialog() <> DialogResult.OK Then Exit Sub
        If Ofd_main.FileName = "" Or Ofd_main.FileName = Nothing Then
            Exit Sub
        End If
        ' Read lines are appended after any rows already in the grid, with columns 0 and 1 left
        ' empty; the Number command fills numbers in.
        FileOpen(1, Ofd_main.FileName, OpenMode.Input)
        Select Case Ofd_main.FilterIndex
            ' Index 1 passes each line through Code1 with False, where writing uses True.
            Case 1 'binary
                While Not EOF(1)
                    Dim mcd As New MainModule.MainClass
                    Dgv_main.Rows.Add("", "", mcd.Code1(False, LineInput(1)))
                End While
            Case 2 'text
                While Not EOF(1)
                    Dgv_main.Rows.Add("", "", LineInput(1))
                End While
        End Select

        FileClose(1)
        Ofd_main.Dispose()
    End Sub

    Private Sub BlackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BlackToolStripMenuItem.Click
        ' Blackens column 2 in every row the grid holds, including the new row if one is shown,
        ' and leaves the current cell on the last row.
        Dgv_main.CurrentCell = Dgv_main(2, 0)
        Dgv_main.CurrentCell.Style.BackColor = Color.Black
        Do
            Try
                Dgv_main.CurrentCell = Dgv_main(2, Dgv_main.CurrentCell.RowIndex + 1)
            Catch ex As ArgumentOutOfRangeException
                Exit Do
            End Try
            Dgv_main.CurrentCell.Style.BackColor = Color.Black
        Loop
    End Sub

    Private Sub WhiteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WhiteToolStripMenuItem.Click
        ' Same walk as the Black command; white is also what the column-0 toggle treats as the
        ' light state.
        Dgv_main.CurrentCell = Dgv_main(2, 0)
        Dgv_main.CurrentCell.Style.BackColor = Color.White
        Do
            Try
                Dgv_main.CurrentCell = Dgv_main(2, Dgv_main.CurrentCell.RowIndex + 1)
            Catch ex As ArgumentOutOfRangeException
                Exit Do
            End Try
            Dgv_main.CurrentCell.Style.BackColor = Color.White
        Loop
    End Sub

    Private Sub NumberToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NumberToolStripMenuItem.Click
        ' Numbers run from 1 in grid order, so three lines plus the new row read 1 to 4. Rerunning
        ' it after a sort or a read renumbers everything.
        Dim num As Integer = 1
        Dgv_main.CurrentCell = Dgv_main(1, 0)
        Dgv_main.CurrentCell.Value = num.ToString
        Do
            Try
                Dgv_main.CurrentCell = Dgv_main(1, Dgv_main.CurrentCell.RowIndex + 1)
            Catch ex As ArgumentOutOfRangeException
                Exit Do
            End Try
            num += 1
            Dgv_main.CurrentCell.Value = num.ToString
        Loop
    End Sub

    Private Sub Form2n_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Only row 0 is given this height.
        Dgv_main.Rows(0).Height = 35
    End Sub

    Private Sub Form2n_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged
        ' For example, a 600-pixel grid gives the text column 443 pixels, recomputed on each
        ' resize.
        Clm_txt.Width = Dgv_main.Width - 157
    End Sub

    Private Sub Dgv_main_SortCompare(sender As Object, e As DataGridViewSortCompareEventArgs) Handles Dgv_main.SortCompare
        ' Numbers sort by value: for "9" and "10", Val gives 9 and 10, and 9 - 10 = -1 puts 9
        ' first, where text order would put "10" first. Non-numeric text counts as 0. Other
        ' columns keep the default comparison because Handled stays False.
        If e.Column Is Clm_num Then
            Dim v1%, v2%
            v1 = CInt(Val(e.CellValue1))
            v2 = CInt(Val(e.CellValue2))
            e.SortResult = v1 - v2
            e.Handled = True
        End If
    End Sub

End Class
