' Handles clicks on a popup toolbar by turning each tool key into one chart setting: the XML
' template, chart type, frame style, 2D or 3D, the series period, or whether values are shown. The
' chart is then redrawn. A click changes at most one setting, and the others stay in the form's
' fields between clicks.
Partial Public Class PCFGRA_162_Totais_de_Vendas
    Inherits System.Windows.Forms.Form

    Private Sub sPopup_ToolClick(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles sPopup.ToolClick

        ' Keys are matched exactly as written, including spaces. A key that matches no Case leaves
        ' every choice unchanged.
        Select Case e.Tool.Key

            ' Each template key names one file, so a click on "AM" sets mTemplate to Vendas4.xml
            ' and keeps the chart type, frame and other settings.
            Case "TR"
                mTemplate = "Vendas1.xml"
            Case "BG"
                mTemplate = "Vendas3.xml"

            Case "AM"
                mTemplate = "Vendas4.xml"

            Case "AQ"
                mTemplate = "Vendas5.xml"

            Case "TB"
                mTemplate = "Vendas6.xml"

            Case "AZ"
                mTemplate = "Vendas7.xml"

            Case "TC"
                mTemplate = "Vendas8.xml"

            Case "CH"
                mTemplate = "Vendas9.xml"

            Case "EX"
                mTemplate = "Vendas10.xml"

            Case "gBarras"
                mGraphType = "Barras"
            Case "gCilindros"
                mGraphType = "Cilindro"
            Case "gLinhas"
                mGraphType = "Linha"
            Case "gArea"
                mGraphType = "Area"
            Case "gCurva"
                mGraphType = "Curva"

            Case "gEmboss"
                mFrame = "Emboss"
            Case "gDestacado"
                mFrame = "Destacado"
            Case "gCavado"
                mFrame = "Cavado"
            Case "gArredondado"
                mFrame = "Arredondado"
            Case "gQuadrado"
                mFrame = "Quadrado"
            Case "gArredondadoInt"
                mFrame = "ArredondadoInt"

            ' "2D" and "3D" set the same flag, so whichever was clicked last wins.
            Case "2D"
                m3D = False
            Case "3D"
                m3D = True

            ' The period is stored as one letter: M for monthly, T for quarterly and A for yearly.
            Case "Valores Mensais"
                mSerie = "M"
            Case "Trimestrais"
                mSerie = "T"
            Case "Anuais"
                mSerie = "A"

            Case "Mostra Valores"
                mLabels = True
            Case "Esconde Valores"
                mLabels = False

        End Select

        ' Runs after every click, even for unmatched keys, so the chart always redraws with the
        ' current combination of choices.
        Call xShowGraph()

    End Sub

End Class
