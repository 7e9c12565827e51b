''' <summary>
''' Adds a batch of team entries. Apply computes team ids from the start, count and step spinners,
''' passes each id to Edit.GC_TM_MAdd, tidies the main grid, then closes the form.
''' </summary>
Public Class Frm_GC_TM_MAdd

    Private Sub RadButton_GC_TM_Apply_Click(ByVal sender As Object, ByVal e As EventArgs) Handles RadButton_GC_TM_Apply.Click

        My.Settings.Loading = True

        Dim T_Count As Integer = Convert.ToInt32(RadSpinEditor_GC_TM_Count.Value)

        Dim Inc_Count As Integer = Convert.ToInt32(RadSpinEditor_GC_TM_Increase.Value)

        ' Count sets a range, not a number of adds. Count 5 with increase 2 gives I = 0, 2, 4, so
        ' three ids are added: start, start+2 and start+4.
        For I As Integer = 0 To T_Count - 1 Step Inc_Count

            Dim TeamId As Integer = Convert.ToInt32(RadSpinEditor_GC_TM_TeamId.Value + I)

            Edit.GC_TM_MAdd(TeamId)
        Next

        ' With a selected cell in the main grid, if the first one is empty, its row is deleted.
        If Frm_Main.RadGridView_GC_TM.SelectedCells.Count > 0 AndAlso Frm_Main.RadGridView_GC_TM.SelectedCells(0).Value = "" Then

            Frm_Main.RadGridView_GC_TM.SelectedCells(0).RowInfo.Delete()

        End If

        My.Settings.Loading = False

        Me.Close()

    End Sub

    Private Sub Frm_GC_TM_MAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        If RadDropDownList_GC_TM_TeamType.SelectedIndex = -1 Then
            ' Defaults to the first team type when none is selected.
            RadDropDownList_GC_TM_TeamType.SelectedIndex = 0
        End If

    End Sub

End Class
