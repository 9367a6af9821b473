Imports System.Windows.Forms
Imports Xunit

Public Class ConvertTests
    Private Const Example As String = "0 1 2 3|4 5 6 7||0 4 1 5|2 6 3 7|"

    ' Spaces stand for tabs and | for CR LF, as a spreadsheet copies them.
    Private Shared Function Lines(text As String) As String
        Return text.Replace(" ", vbTab).Replace("|", vbCrLf)
    End Function

    ' Runs a table of two tables and two rounds through the form, as the user does. A message box
    ' that opens is closed at once, and Nothing is returned in place of the output.
    Private Shared Function Convert(seat As Boolean, Optional input As String = Example) As String
        Dim message As Boolean = False
        Using form As New TournamentConverter.fTournamentConverter(), timer As New Timer() With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       timer.Stop()
                                       message = True
                                       Application.OpenForms(Application.OpenForms.Count - 1).Close()
                                   End Sub
            form.nudTable.Value = 2
            form.nudRound.Value = 2
            form.tInput.Text = Lines(input)
            form.cSeat.Checked = seat
            form.Show()
            timer.Start()
            form.bConvert.PerformClick()
            Return If(message, Nothing, form.tOutput.Text)
        End Using
    End Function

    <Fact>
    Public Sub ListsEachPlayersTables()
        Assert.Equal(Lines("0 0 0|1 0 0|2 0 1|3 0 1|4 1 0|5 1 0|6 1 1|7 1 1|"), Convert(False))
        ' Player 6 written twice leaves player 7 without a table in the first round.
        Assert.Equal(Lines("0 0 0|1 0 0|2 0 1|3 0 1|4 1 0|5 1 0|6 1 1|7  1|"), Convert(False, "0 1 2 3|4 5 6 6||0 4 1 5|2 6 3 7|"))
    End Sub

    <Fact>
    Public Sub AddsTheSeatsWindWhenSeatIsChecked()
        Assert.Equal(Lines("0 0東 0東|1 0南 0西|2 0西 1東|3 0北 1西|4 1東 0南|5 1南 0北|6 1西 1南|7 1北 1北|"), Convert(True))
    End Sub

    <Fact>
    Public Sub ShowsAMessageWhenTheTableCannotBeRead()
        ' A round too few.
        Assert.Null(Convert(False, "0 1 2 3|4 5 6 7|"))
    End Sub
End Class
