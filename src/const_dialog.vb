' Fills the list with the constant function names and opens the dialog named for the chosen entry;
' list positions match the indexes of const_function_dialog, and the chosen index is stored before
' that dialog opens.
Option Strict Off
Option Explicit On
Friend Class const_dialog

    Private Sub const_dialog_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim index As Short
        List1.Items.Clear()
        ' A count of zero leaves the list empty, because the loop from 0 to -1 never runs.
        For index = 0 To const_function_count - 1
            List1.Items.Add(const_function(index))
        Next
    End Sub

    Private Sub List1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles List1.SelectedIndexChanged

        selected_dialog_index = List1.SelectedIndex

        ' A dialog name that matches none of these strings opens nothing.
        If const_function_dialog(selected_dialog_index) = "D8LR" Then
            D8LR.ShowDialog()
        ElseIf const_function_dialog(selected_dialog_index) = "D8SL1" Then
            D8SL1.ShowDialog()
        ElseIf const_function_dialog(selected_dialog_index) = "D8SL2" Then
            D8SL2.ShowDialog()
        ElseIf const_function_dialog(selected_dialog_index) = "D8P1" Then
            D8P1.ShowDialog()
        ElseIf const_function_dialog(selected_dialog_index) = "DD1" Then
            DD1.ShowDialog()
        ElseIf const_function_dialog(selected_dialog_index) = "D8SL3" Then
            D8SL3.ShowDialog()
        End If

    End Sub
End Class
