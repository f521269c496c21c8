' The form's designer piece was not in the first commit: it creates the controls the code declares, in a plain layout.
Partial Public Class PCFXPC_Transferencia_Contabilidade

    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container
        sPMR = New RadioButton With {.Text = "PMR", .Location = New Point(16, 20), .AutoSize = True}
        sPHC = New RadioButton With {.Text = "PHC", .Location = New Point(16, 44), .AutoSize = True}
        sELNELOR = New RadioButton With {.Text = "ELNELOR", .Location = New Point(16, 68), .AutoSize = True}
        sFacturas = New RadioButton With {.Text = "Facturas", .Location = New Point(16, 20), .AutoSize = True}
        sClientes = New RadioButton With {.Text = "Clientes", .Location = New Point(16, 44), .AutoSize = True}
        sCobrancas = New RadioButton With {.Text = "Cobranças", .Location = New Point(16, 68), .AutoSize = True}
        GroupBox1 = New GroupBox With {.Text = "Contabilidade", .Location = New Point(12, 12), .Size = New Size(160, 96)}
        GroupBox2 = New GroupBox With {.Text = "Dados", .Location = New Point(184, 12), .Size = New Size(160, 96)}
        GroupBox1.Controls.AddRange(New Control() {sPMR, sPHC, sELNELOR})
        GroupBox2.Controls.AddRange(New Control() {sFacturas, sClientes, sCobrancas})
        Label51 = New Label With {.Text = "De", .Location = New Point(360, 20), .AutoSize = True}
        sDateFrom = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo With {.Location = New Point(400, 16), .Size = New Size(120, 21)}
        lFrom2 = New Label With {.Text = "Até", .Location = New Point(360, 48), .AutoSize = True}
        sDateTo = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo With {.Location = New Point(400, 44), .Size = New Size(120, 21)}
        Label7 = New Label With {.Text = "Ficheiro", .Location = New Point(360, 80), .AutoSize = True}
        sFicheiro = New AxPOWEREDITLib.AxPowerEdit With {.Location = New Point(420, 76), .Size = New Size(300, 21)}
        btnFileDialog = New Button With {.Text = "...", .Location = New Point(724, 75), .Size = New Size(30, 23)}
        Label1 = New Label With {.Location = New Point(12, 116), .AutoSize = True}
        Label2 = New Label With {.Location = New Point(360, 116), .AutoSize = True}
        lExtract = New Label With {.Location = New Point(12, 140), .AutoSize = True}
        UltraProgressBar1 = New Infragistics.Win.UltraWinProgressBar.UltraProgressBar With {.Location = New Point(12, 160), .Size = New Size(740, 18)}
        miPrint = New ToolStripMenuItem("Imprime")
        miExcel = New ToolStripMenuItem("Excel")
        miView = New ToolStripMenuItem("Ver ficheiro")
        ContextMenuStrip1 = New ContextMenuStrip(components)
        ContextMenuStrip1.Items.AddRange(New ToolStripItem() {miPrint, miExcel, miView})
        ImprimeToolStripMenuItem = New ToolStripMenuItem("Imprime")
        ContextMenuStrip2 = New ContextMenuStrip(components)
        ContextMenuStrip2.Items.Add(ImprimeToolStripMenuItem)
        ImprimeToolStripMenuItem1 = New ToolStripMenuItem("Imprime tabela")
        EditaTabelaToolStripMenuItem = New ToolStripMenuItem("Edita Tabela")
        ContextMenuStrip3 = New ContextMenuStrip(components)
        ContextMenuStrip3.Items.AddRange(New ToolStripItem() {ImprimeToolStripMenuItem1, EditaTabelaToolStripMenuItem})
        Grid1 = New C1.Win.C1FlexGrid.C1FlexGrid With {.ContextMenuStrip = ContextMenuStrip1, .Dock = DockStyle.Fill}
        Grid2 = New C1.Win.C1FlexGrid.C1FlexGrid With {.ContextMenuStrip = ContextMenuStrip2, .Dock = DockStyle.Fill}
        Grid3 = New C1.Win.C1FlexGrid.C1FlexGrid With {.ContextMenuStrip = ContextMenuStrip3, .Dock = DockStyle.Fill}
        NicePanel1 = New PureComponents.NicePanel.NicePanel With {.Location = New Point(12, 186), .Size = New Size(740, 220)}
        NicePanel2 = New PureComponents.NicePanel.NicePanel With {.Location = New Point(12, 186), .Size = New Size(740, 220), .Visible = False}
        NicePanel3 = New PureComponents.NicePanel.NicePanel With {.Location = New Point(12, 186), .Size = New Size(740, 220), .Visible = False}
        NicePanel1.Controls.Add(Grid1) : NicePanel2.Controls.Add(Grid2) : NicePanel3.Controls.Add(Grid3)
        btnSave = New Infragistics.Win.Misc.UltraButton With {.Text = "Grava", .Location = New Point(440, 416), .Size = New Size(100, 30)}
        btnStop = New Infragistics.Win.Misc.UltraButton With {.Text = "Stop", .Location = New Point(546, 416), .Size = New Size(100, 30)}
        btnReturn = New Infragistics.Win.Misc.UltraButton With {.Text = "Retorna", .Location = New Point(652, 416), .Size = New Size(100, 30)}
        Button1 = New Button With {.Location = New Point(12, 416), .Size = New Size(100, 30), .Visible = False}
        PrintDoc = New System.Drawing.Printing.PrintDocument
        Controls.AddRange(New Control() {GroupBox1, GroupBox2, Label51, sDateFrom, lFrom2, sDateTo, Label7, sFicheiro, btnFileDialog,
            Label1, Label2, lExtract, UltraProgressBar1, NicePanel1, NicePanel2, NicePanel3, btnSave, btnStop, btnReturn, Button1})
        ClientSize = New Size(764, 458)
        StartPosition = FormStartPosition.CenterScreen
        Text = "Transferência para a Contabilidade"
    End Sub
End Class
