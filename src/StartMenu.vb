''' <summary>
''' Each button opens one form by calling Show on HOUSEHOLD, GYMNAST_SCORE, LEVEL or GymnastSearch;
''' Show returns at once, so the start menu stays usable while they are open.
''' </summary>
Public Class StartMenu

    Private Sub btnHousehold_Click(sender As Object, e As EventArgs) Handles btnHousehold.Click
        HOUSEHOLD.Show()
    End Sub

    Private Sub btnGymnastScore_Click(sender As Object, e As EventArgs) Handles btnGymnastScore.Click
        GYMNAST_SCORE.Show()
    End Sub

    Private Sub btnLevel_Click(sender As Object, e As EventArgs) Handles btnLevel.Click
        LEVEL.Show()
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        GymnastSearch.Show()
    End Sub
End Class
