''' <summary>
''' Additional Breakdown opens on the grouping picked before it was shown (the hot list picks
''' Trainer) or else on the first, Course; picking it runs the breakdown (ComboBoxEx1).
''' </summary>
Partial Public Class huntercourse
    Inherits System.Windows.Forms.Form

    Private Sub huntercourse_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If combo.SelectedIndex = -1 Then combo.SelectedIndex = 0
    End Sub

End Class
