' Brings in the Recursos namespace and declares TareasForm, whose only handler runs when
' ToolStripComboBox1 is clicked and performs no action.
Imports Recursos

Public Class TareasForm

    Private Sub ToolStripComboBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.Click

    End Sub
End Class
