''' <summary>
''' Searches gymnast scores by level, name, event and date range, and summarizes what it finds. On
''' load, the dataset tables behind the combo boxes are filled. The search button runs a
''' parameterized query into the results table shown in the grid. ScoreStats then reads the grid
''' rows to show the count, maximum, minimum, average and hit rate, using a per-event threshold from
''' SetHitThreshold.
''' </summary>
Public Class GymnastSearch
    Private Sub GymnastSearch_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.SortedGymnastNameTableAdapter.Fill(Me.SoltaBexDataSet.SortedGymnastName)
        Me.SortedLevelTableAdapter.Fill(Me.SoltaBexDataSet.SortedLevel)
        Me.GYMNASTTableAdapter.Fill(Me.SoltaBexDataSet.GYMNAST)
        Me.GYMNASTTableAdapter.Fill(Me.SoltaBexDataSet.GYMNAST)
        Me.EVENTTableAdapter.Fill(Me.SoltaBexDataSet._EVENT)
        Me.LEVELTableAdapter.Fill(Me.SoltaBexDataSet.LEVEL)
        ' Mono's combo boxes lose their selection when their lists fill, though they show the first
        ' item; select each list's current item again, as .NET does.
        For Each box In {cboLevel, cboName, cboEvent} : box.SelectedIndex = CType(box.DataSource, BindingSource).Position : Next
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        Dim rowCount As Int32
        Try
            ' The combo boxes' selected values supply the level, name and event, and both dates
            ' are passed as text.
            Me.SearchResultsTableAdapter.FillBy(Me.SoltaBexDataSet.SearchResults, CInt(cboLevel.SelectedValue), CStr(cboName.SelectedValue), CStr(cboEvent.SelectedValue), CStr(dtBegDate.Value), CStr(dtEndDate.Value))

        Catch ex As Exception
            ' After an error the method carries on, so the row count and stats below describe
            ' whatever rows the results table already held.
            MsgBox(ex.Message, , "Error in the query")
        End Try

        rowCount = SearchResultsDataGridView.Rows.Count
        If rowCount = 0 Then
            MsgBox("No records found.")
        End If

        ' Stats run even when nothing is found, leaving the count, maximum and average at 0 and
        ' the minimum at 10.
        ScoreStats()

    End Sub

    Private Sub SortedLevelBindingSource_CurrentChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub ScoreStats()


        Dim dblAvgScore As Decimal
        dblAvgScore = 0.0

        Dim dblMaxScore As Decimal
        dblMaxScore = 0.0

        Dim dblMinScore As Decimal
        dblMinScore = 10.0

        Dim objRow As DataGridViewRow

        Dim intHitCount = 0

        For Each objRow In SearchResultsDataGridView.Rows 'loop through datagrid

            dblAvgScore += objRow.Cells("Score").Value 'add up all scores to get average

            ' Max starts at 0 and min at 10, which assumes scores lie between 0 and 10.
            If objRow.Cells("Score").Value > dblMaxScore Then
                dblMaxScore = objRow.Cells("Score").Value
            End If
            ' Zero scores are skipped here but still counted in the average and the count. Example
            ' with event VT and scores 9.5, 0, 9.7: average 19.2/3 = 6.400, max 9.7, min 9.5, 1
            ' hit.
            If objRow.Cells("Score").Value < dblMinScore And objRow.Cells("Score").Value <> 0 Then
                dblMinScore = objRow.Cells("Score").Value
            End If

            ' The threshold is read again for each row, from the event currently selected in the
            ' combo box.
            If objRow.Cells("Score").Value >= SetHitThreshold() Then
                intHitCount += 1
            End If

        Next

        lblMaxScore.Text = dblMaxScore.ToString()
        lblMinScore.Text = dblMinScore.ToString()

        Dim intNumScores As Integer

        intNumScores = SearchResultsDataGridView.Rows.Count 'number of scores
        lblNumScores.Text = intNumScores.ToString()

        Dim dblAvgScoreDisplay As Decimal
        If intNumScores > 0 Then
            dblAvgScoreDisplay = dblAvgScore / intNumScores 'average score
        Else
            dblAvgScoreDisplay = 0
        End If

        lblAvgScore.Text = dblAvgScoreDisplay.ToString("#,##0.000")

        Dim dblHitRate As Decimal
        Dim dblHitRateDisplay As Decimal

        If intNumScores > 0 Then
            ' VB's / on two integers gives a fraction, so 1 hit in 3 rows gives 0.333…, which
            ' displays as 33.33%.
            dblHitRate = intHitCount / intNumScores
            dblHitRateDisplay = dblHitRate * 100
        Else
            dblHitRate = 0
        End If

        lblHitRate.Text = dblHitRateDisplay.ToString("#,##0.00") + "%"

    End Sub

    Private Function SetHitThreshold()
        Dim dblHitThreshold As Decimal

        ' Any event code other than these four leaves the threshold at 0, so every score counts as
        ' a hit.
        If cboEvent.SelectedValue = "VT" Then
            dblHitThreshold = 9.6D
        ElseIf cboEvent.SelectedValue = "UB" Then
            dblHitThreshold = 9.4D
        ElseIf cboEvent.SelectedValue = "BB" Then
            dblHitThreshold = 9.4D
        ElseIf cboEvent.SelectedValue = "FX" Then
            dblHitThreshold = 9.6D
        End If

        Return dblHitThreshold

    End Function

    Private Sub cboLevel_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboLevel.SelectedIndexChanged

    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
