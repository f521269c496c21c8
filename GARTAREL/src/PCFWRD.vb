' Provides a small text editor form built around the Editor text box: it loads files or fixed
' template texts into it, saves its contents back to disk, and guards against losing unsaved
' edits. Editor.Modified is the shared flag checked before clearing, opening, exiting or closing.
' The Save commands clear it. SaveFileName and mNewPath carry the current file and the starting
' folder between the open, save and template handlers. Save falls through to Save As when no file
' name is known yet.
Imports System.IO
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports System.ComponentModel
Public Class PCFWRD
    ''' <summary>
    ''' Target of the Save commands. Opening a file, Save As and the template loaders set it. While
    ''' unset it compares equal to "" in VB, which sends Save to Save As.
    ''' </summary>
    Dim SaveFileName As String
    ''' <summary>
    ''' Shared, so other code can reach the editor without a form reference. Each Load reassigns it,
    ''' so the most recently loaded instance wins.
    ''' </summary>
    Public Shared txtBox As TextBox
    Dim frm As New PCFWRDF

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    ''' <summary>
    ''' Starting folder for the open and save dialogs. Load seeds it from Lasernet1.mPath9, and the
    ''' folder picker replaces it.
    ''' </summary>
    Dim mNewPath As String


    Private Sub PCFWRD_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtBox = Editor
        Editor.WordWrap = True
        mNewPath = Lasernet1.mPath9

    End Sub

    Private Sub FileNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub FileOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub FileSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub FileSaveAs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub FileExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Raised both by the window's close box and by the Close call in SairToolStripMenuItem_Click.
    ''' Answering No sets e.Cancel, so the form stays open with its text intact.
    ''' </summary>
    Private Sub PCFWRD_Closing(ByVal sender As Object, ByVal e As CancelEventArgs) Handles Me.Closing

        If (Editor.Modified) Then
            If (MsgBox("O ficheiro corrente foi modificado e não foi salvo. Pretende sair sem salvar o ficheiro? (S/N)?", _
                       MsgBoxStyle.YesNo) = MsgBoxResult.Yes) Then
                Hide() ' the caller disposes it once ShowDialog returns (Mono)
            Else
                e.Cancel = True
            End If
        Else
            Hide() ' the caller disposes it once ShowDialog returns (Mono)
        End If

    End Sub

    Private Sub WPHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MsgBox("Ajuda do Mini Processamento de Texto será incluida aqui")
    End Sub

    ''' <summary>
    ''' The folder changes only when the dialog returns OK. Cancelling keeps the previous folder.
    ''' </summary>
    Private Sub FileDefaultDir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If (FolderBrowserDialog1.ShowDialog() = DialogResult.OK) Then mNewPath = FolderBrowserDialog1.SelectedPath
    End Sub

    Private Sub PedidoDePagamentoTipo1ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    ''' <summary>
    ''' Clearing does not reset SaveFileName, so a later Save writes the empty text to the last
    ''' opened or saved file.
    ''' </summary>
    Private Sub CriarNovoFicheiroToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CriarNovoFicheiroToolStripMenuItem.Click

        If (Editor.Modified) Then
            If (MsgBox("O ficheiro não foi salvo. Elimina mesmo assim?", MsgBoxStyle.YesNo, "New Text Requested") = MsgBoxResult.Yes) Then
                Editor.Clear()
            End If
        Else
            Editor.Clear()
        End If

    End Sub

    Private Sub AbriFicheiroToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AbriFicheiroToolStripMenuItem.Click

        Dim fstr As StreamReader

        ' Answering No leaves before the dialog, so the current text and file name stay untouched.
        If (Editor.Modified) Then
            If (MsgBox("O ficheiro não foi salvo. Perde as alterações?", MsgBoxStyle.YesNo, "New Text Requested") = MsgBoxResult.No) Then
                Exit Sub
            End If
        End If

        OpenFileDialog1.Title = "Lasernet 2000"
        OpenFileDialog1.InitialDirectory = mNewPath
        OpenFileDialog1.DefaultExt = "TXT"
        OpenFileDialog1.Filter = "Text Files|*.TXT|HTML Files|*.HTM|All Files|*.*"
        OpenFileDialog1.FilterIndex = 1

        ' Cancel or an empty name skips loading, leaving the editor, SaveFileName and mNewPath as
        ' they were.
        If (OpenFileDialog1.ShowDialog() = DialogResult.OK AndAlso OpenFileDialog1.FileName <> "") Then
            fstr = New StreamReader(OpenFileDialog1.FileName)
            Editor.Text = fstr.ReadToEnd()
            fstr.Close()
            fstr = Nothing
            ' Moves the caret to the start with no selection, so the loaded text is shown from the
            ' top.
            Editor.SelectionStart = 0
            Editor.SelectionLength = 0
            SaveFileName = OpenFileDialog1.FileName
            mNewPath = OpenFileDialog1.InitialDirectory
        End If

    End Sub

    ''' <summary>
    ''' With no known file this shows a message and then runs the full Save As flow, which may
    ''' itself end with its own "Sem nome" message if cancelled.
    ''' </summary>
    Private Sub GuardarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GuardarToolStripMenuItem.Click
        Dim fstr As StreamWriter

        If (SaveFileName = "") Then
            MsgBox("Sem nome do ficheiro")
            GuardarComoToolStripMenuItem_Click(sender, e)
        Else
            ' The StreamWriter(String) constructor creates or overwrites the file, writing UTF-8
            ' by default.
            fstr = New StreamWriter(SaveFileName)

            fstr.Write(Editor.Text)
            fstr.Close()
            Editor.SelectionStart = 0
            Editor.SelectionLength = 0
            ' Clearing the flag stops the new, open, exit and closing handlers from prompting
            ' about this text.
            Editor.Modified = False
            MsgBox("Ficheiro " & SaveFileName & " guardado com sucesso", MsgBoxStyle.Information, "L2000")
        End If
    End Sub

    Private Sub GuardarComoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GuardarComoToolStripMenuItem.Click

        Dim fstr As StreamWriter

        SaveFileDialog1.DefaultExt = "TXT"
        SaveFileDialog1.Filter = "Text Files|*.TXT|HTML Files|*.HTM|All Files|*.*"
        SaveFileDialog1.FilterIndex = 1
        SaveFileDialog1.InitialDirectory = mNewPath

        ' Cancelling or giving no name aborts before anything is written, so SaveFileName and
        ' Modified keep their old values.
        If (SaveFileDialog1.ShowDialog() <> DialogResult.OK OrElse SaveFileDialog1.FileName = "") Then
            MsgBox("Sem nome do ficheiro")
            Exit Sub
        End If

        fstr = New StreamWriter(SaveFileDialog1.FileName)

        fstr.Write(Editor.Text)
        fstr.Close()
        Editor.SelectionStart = 0
        Editor.SelectionLength = 0
        ' Set only after the write has completed, so later plain Saves go to this file.
        SaveFileName = SaveFileDialog1.FileName
        Editor.Modified = False
        MsgBox("Ficheiro " & SaveFileName & " guardado com sucesso", MsgBoxStyle.Information, "L2000")

    End Sub

    Private Sub SairToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SairToolStripMenuItem.Click
        If (Editor.Modified) Then
            If (MsgBox("O ficheiro corrente foi modificado e não foi salvo. Pretende sair sem salvar o ficheiro? (S/N)?", _
                       MsgBoxStyle.YesNo) = MsgBoxResult.Yes) Then
                ' Modified is cleared first because Close raises PCFWRD_Closing, which would
                ' otherwise ask the same question again.
                Editor.Modified = False : Close() ' Close, and the caller disposes it (Mono)
            End If
        Else
            Close() ' Close, and the caller disposes it (Mono)
        End If

    End Sub

    ''' <summary>
    ''' Each template item loads a fixed file name joined to mPath9 with a backslash, here PP1.TXT.
    ''' </summary>
    Private Sub PedidoDePagementoTipo1ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PedidoDePagementoTipo1ToolStripMenuItem.Click
        xTextoStandard(mPath9 & "\PP1.TXT")
    End Sub

    Private Sub PedidoDePagamentoTipo2ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles PedidoDePagamentoTipo2ToolStripMenuItem1.Click
        xTextoStandard(mPath9 & "\PP2.TXT")
    End Sub

    Private Sub PedidoDePagamentoTipo3ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles PedidoDePagamentoTipo3ToolStripMenuItem1.Click
        xTextoStandard(mPath9 & "\PP3.TXT")
    End Sub

    Private Sub PagamentoDeFaturaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PagamentoDeFaturaToolStripMenuItem.Click
        xTextoStandard(mPath9 & "\PF1.TXT")
    End Sub

    Private Sub EncomendaAFornecedorTipo1ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EncomendaAFornecedorTipo1ToolStripMenuItem.Click
        xTextoStandard(mPath9 & "\EF1.TXT")
    End Sub

    Private Sub EncomendaAFornecedorTipo2ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles EncomendaAFornecedorTipo2ToolStripMenuItem1.Click
        xTextoStandard(mPath9 & "\EF2.TXT")
    End Sub

    Private Sub OrçamentoTipo1ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles OrçamentoTipo1ToolStripMenuItem1.Click
        xTextoStandard(mPath9 & "\OR1.TXT")
    End Sub

    Private Sub OrçamentoTipo2ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles OrçamentoTipo2ToolStripMenuItem1.Click
        xTextoStandard(mPath9 & "\OR2.TXT")
    End Sub

    Private Sub OrçamentoTipo3ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles OrçamentoTipo3ToolStripMenuItem1.Click
        xTextoStandard(mPath9 & "\OR3.TXT")
    End Sub

    ''' <summary>
    ''' Replaces the editor text with no unsaved-changes prompt. It points SaveFileName at the
    ''' template itself, so a later Save overwrites that template. A missing file makes the
    ''' StreamReader constructor throw, and nothing here catches it. No return value is assigned, so
    ''' callers get Nothing.
    ''' </summary>
    Public Function xTextoStandard(mTexto As String) As Object
        Dim fstr As StreamReader
        fstr = New StreamReader(mTexto)
        Editor.Text = fstr.ReadToEnd()
        fstr.Close()
        fstr = Nothing
        Editor.SelectionStart = 0
        Editor.SelectionLength = 0
        SaveFileName = mTexto
    End Function

    ''' <summary>
    ''' Same flow as GuardarToolStripMenuItem_Click: it saves to SaveFileName when known, otherwise
    ''' it goes through Save As.
    ''' </summary>
    Private Sub SalvaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SalvaToolStripMenuItem.Click
        Dim fstr As StreamWriter

        If (SaveFileName = "") Then
            MsgBox("Sem nome do ficheiro")
            GuardarComoToolStripMenuItem_Click(sender, e)
        Else
            fstr = New StreamWriter(SaveFileName)

            fstr.Write(Editor.Text)
            fstr.Close()
            Editor.SelectionStart = 0
            Editor.SelectionLength = 0
            Editor.Modified = False
            MsgBox("Ficheiro " & SaveFileName & " guardado com sucesso", MsgBoxStyle.Information, "L2000")
        End If
    End Sub

End Class
