' Three menu handlers share one pattern. Each makes Grid1 show its current selection with a solid,
' dark-sea-green focus cell. It then stores a mode string in Lasernet1.mFunction before setting
' Lasernet1.mGridActive to True, so the mode is already set when the grid flag goes up.
Imports VB = Microsoft.VisualBasic
Imports C1.Win.C1FlexGrid

Partial Public Class PCFK80_Lista
    Inherits System.Windows.Forms.Form

    Private Sub mxPedeAutorizacao_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mxPedeAutorizacao.Click

        ' HighLightEnum.Always keeps the selection highlighted even while the grid lacks focus.
        Grid1.HighLight = HighLightEnum.Always
        Grid1.FocusRect = FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
        Lasernet1.mFunction = "PedeAutoriza"
        Lasernet1.mGridActive = True

    End Sub
    Private Sub mxAutoriza_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mxAutoriza.Click

        Grid1.HighLight = HighLightEnum.Always
        Grid1.FocusRect = FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
        ' Only this mode string differs between the three handlers.
        Lasernet1.mFunction = "Autoriza"
        Lasernet1.mGridActive = True

    End Sub
    Private Sub mxContaCorrente_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mxContaCorrente.Click

        Grid1.HighLight = HighLightEnum.Always
        Grid1.FocusRect = FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
        Lasernet1.mFunction = "Account"
        Lasernet1.mGridActive = True

    End Sub

End Class
