''' <summary>
''' Each of its two buttons shows the default instance of one diary view form, day or list.
''' </summary>
Public Class Form1

    Private Sub DayViewButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DayViewButton.Click
        FrmDayList.Show()

    End Sub

    Private Sub ListViewButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListViewButton.Click
        FrmListView.Show()

    End Sub
End Class
