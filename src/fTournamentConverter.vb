Public Class fTournamentConverter
    ' text -> data
    ' data -> 3d array
    ' convert
    ' output:media text
    ' ミーティング マッチング表
    Private Sub bConvert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bConvert.Click
        ' Input must run first: it sets r, t and p, which Convert and Output read.
        Try
            tOutput.Text = Output(Convert(Input))
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private r, t, p As Integer
    Private Function Input() As Integer()()()
        ' テキストのデータ->データ
        r = nudRound.Value
        t = nudTable.Value
        p = t * 4
        Dim items As List(Of Integer)
        Dim rounds As New List(Of Integer()())()
        Dim data As List(Of Integer())
        Dim item As String
        Dim tables As String() = tInput.Text.Trim(vbCr, vbLf, vbTab).Split(vbCr)

        For round As Integer = 0 To r - 1
            data = New List(Of Integer())()
            For table As Integer = 0 To t - 1
                items = New List(Of Integer)()
                For Each item In tables(round * (t + 1) + table).Split(vbTab)
                    items.Add(CInt(item))
                Next
                data.Add(items.ToArray())
            Next
            rounds.Add(data.ToArray())
        Next

        Return rounds.ToArray()
    End Function

    ' 3d array
    ' t      数値
    ' r      数値
    ' 4      番号: 東, 南, 西, 北
    ' 2      数値(0: ラウンド, 1: 座順)
    Private Function Convert(tournament As Integer()()()) As Integer(,)()
        ' 配列をコピー( (テーブル-1)*4+番号 -> ラウンド, 座順 )
        '->配列( プレイヤー -> 数値(0:ラウンド, 1:座順) 
        Dim result As Integer(,)() = New Integer(p - 1, r - 1)() {}
        For round As Integer = 0 To r - 1
            For table As Integer = 0 To t - 1
                For seat As Integer = 0 To 3
                    ' Player numbers index the array directly, so they must lie in 0 to p-1. A
                    ' player absent from a round keeps Nothing in that cell.
                    result(tournament(round)(table)(seat), round) = New Integer() {table, seat}
                Next
            Next
        Next
        Return result
    End Function

    Private Function Output(tournament As Integer(,)()) As String
        Output = ""
        For player As Integer = 0 To p - 1
            Output &= player.ToString()
            For round As Integer = 0 To r - 1
                Output &= vbTab & getSeat(tournament(player, round))
            Next
            Output &= vbCrLf
        Next
    End Function

    Private Function getSeat(seat As Integer()) As String
        ' The table is written as its 0-based position within the round; a round without the player stays blank.
        If seat Is Nothing Then Return ""
        getSeat = seat(0).ToString()
        If cSeat.Checked Then
            Dim winds As String() = {"東", "南", "西", "北"}
            getSeat &= winds(seat(1))
        End If
    End Function

End Class
