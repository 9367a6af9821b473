Imports Xunit

Public Class ConvertTests
    ' Spaces stand for tabs and | for CR LF, as a spreadsheet copies them.
    Private Shared Function Lines(text As String) As String
        Return text.Replace(" ", vbTab).Replace("|", vbCrLf)
    End Function

    ' Runs the example of two tables and two rounds through the form, as the user does.
    Private Shared Function Convert(seat As Boolean) As String
        Using form As New TournamentConverter.fTournamentConverter()
            form.nudTable.Value = 2
            form.nudRound.Value = 2
            form.tInput.Text = Lines("0 1 2 3|4 5 6 7||0 4 1 5|2 6 3 7|")
            form.cSeat.Checked = seat
            form.Show()
            form.bConvert.PerformClick()
            Return form.tOutput.Text
        End Using
    End Function

    <Fact>
    Public Sub ListsEachPlayersTables()
        Assert.Equal(Lines("0 0 0|1 0 0|2 0 1|3 0 1|4 1 0|5 1 0|6 1 1|7 1 1|"), Convert(False))
    End Sub

    <Fact>
    Public Sub AddsTheSeatsWindWhenSeatIsChecked()
        Assert.Equal(Lines("0 0東 0東|1 0南 0西|2 0西 1東|3 0北 1西|4 1東 0南|5 1南 0北|6 1西 1南|7 1北 1北|"), Convert(True))
    End Sub
End Class
