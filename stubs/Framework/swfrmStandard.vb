' Stand-in for the maker's framework: the standard form with its button strip (Melralin.Solutions.swfrmStandard.swfrmStandard).
Imports Melralin.Solutions.swWindowControls

Namespace Melralin.Solutions.swfrmStandard
    Public Class swfrmStandard
        Inherits Global.Melralin.Solutions.swfrmBase.swfrmBase

        Protected pnlStandard As swPanel
        Protected WithEvents swButtonClose As swButton

        Public Sub New()
            pnlStandard = New swPanel With {.Name = "pnlStandard", .Dock = DockStyle.Left, .Width = 80}
            swButtonClose = New swButton With {.Name = "swButtonClose", .Text = "&Close", .Location = New Point(8, 8), .Size = New Size(64, 72)}
            pnlStandard.Controls.Add(swButtonClose)
            Controls.Add(pnlStandard)
        End Sub

        Public Overridable Function CloseButtonClick() As Boolean
            Return True
        End Function

        Public Overridable Function ValidateForm() As Boolean
            Return True
        End Function

        Public Overridable Function EraseFormData() As Boolean
            Return True
        End Function

        Private Sub swButtonClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles swButtonClose.Click
            If CloseButtonClick() Then Close()
        End Sub
    End Class
End Namespace
