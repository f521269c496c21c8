' Declares one part of a Windows Forms form: the controls it shows and the private state that its
' other parts share. The Friend WithEvents controls include date pickers, a year combo box, a path
' box with a select button, a progress bar, a rich-text log, several numeric edit boxes, two
' context menus and print and preview objects. The Double fields hold debit, credit, discount, net
' and tax sums and entry counts, and the XML fields hold a document, a writer, a reader and a
' string reader. With Option Strict On, moving these Doubles to or from control text needs
' explicit conversions.
Option Strict On
Option Explicit On
Imports WELNORIA.Module_Globals
Imports RSS
Imports PureComponents.EntrySet.NativeClasses
Imports System.Net.Mail
Imports System.Security.Permissions
Imports System.Data.SqlClient
Imports System.Data.OleDb

Partial Public Class PCFN01_Main_Ver4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Class-level Dim is Private, so only this class can use this field. It is Nothing until
    ''' something assigns it.
    ''' </summary>
    Dim _right As String

    ''' <summary>
    ''' Each Double field starts at 0 when the form is constructed and keeps its value for the whole
    ''' life of the form. Running the same form instance again therefore continues from the earlier
    ''' sums unless they are reset.
    ''' </summary>
    Dim mIVAamtINV As Double
    ''' <summary>
    ''' WithEvents lets methods in any part of this partial class handle these controls' events with
    ''' a Handles clause. Replacing a control instance moves those handlers onto the new instance.
    ''' </summary>
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents rbValorizado As System.Windows.Forms.RadioButton
    Friend WithEvents rbNaoVa As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' These third-party EntrySet controls come from the imported PureComponents namespace. Their
    ''' values are read and written through that library's own properties.
    ''' </summary>
    Friend WithEvents sRound As PureComponents.EntrySet.Controls.ComboBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents NicePanel2 As PureComponents.NicePanel.NicePanel
    Friend WithEvents sNumDoc_Rec As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents sNumDoc_Conf As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents sNumDoc_Inv As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents sTotCredit_Rec As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents sTotDebit_Rec As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents sTotCredit_Conf As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents sTotDebit_Conf As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents sTotCredit_Inv As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents sTotDebit_Inv As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents sDiff As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    ''' <summary>
    ''' This field is declared between control fields, but like the other Dim fields it is private
    ''' state that starts at 0.
    ''' </summary>
    Dim mIVAtotINV As Double
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents miPrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents miPreview As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' PrintDialog1 and PrintPreviewDialog1 only show or configure output. The pages themselves are
    ''' drawn by handlers of this document's PrintPage event.
    ''' </summary>
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents LimpaVisualizaçãoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents sLog As System.Windows.Forms.RichTextBox
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents miPrint2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miExpandAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColapsarTodosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents cbMensal As System.Windows.Forms.CheckBox
    Friend WithEvents sWebsite As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents sSaftId As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents sLabel25 As System.Windows.Forms.Label
    Friend WithEvents sPostal As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents sCity As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents sPath As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents sSelect As System.Windows.Forms.Button
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents pBar1 As PureComponents.EntrySet.Controls.SystemProgressBar
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents sAno As PureComponents.EntrySet.Controls.ComboBox
    Friend WithEvents sDt2 As PureComponents.EntrySet.Controls.DatePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents sDt1 As PureComponents.EntrySet.Controls.DatePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lVAT As System.Windows.Forms.Label
    Friend WithEvents sFich As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents lCont As System.Windows.Forms.Label
    Friend WithEvents sReg2 As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents sReg1 As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents lName As System.Windows.Forms.Label
    Friend WithEvents sCapMoe As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents lEnd As System.Windows.Forms.Label
    Friend WithEvents sCapital As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents sEmail As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' This IContainer follows the Windows Forms designer pattern for holding non-visual
    ''' components. It is Nothing until it is assigned.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Dim mTotCred1 As Double
    Dim mTotDeb1 As Double
    Dim mTotalDebit As Double
    Dim mTotalCredit As Double
    Dim mTotDesctGlob As Double
    Dim mTotalLiquido As Double
    Dim mTotalIva1 As Double
    Dim mTotDescontos As Double
    ''' <summary>
    ''' The entry counts are stored as Double, so adding one to them uses floating-point arithmetic
    ''' and no integer conversion is needed.
    ''' </summary>
    Dim mNumberOfEntriesPCFFCT As Double
    Dim mNumberOfEntriesPCFORC As Double
    Dim mNumberOfEntriesPCFREC As Double
    Dim mTotalDebitPCFORC As Double
    Dim mTotalCreditPCFORC As Double
    Dim mTotDebitPCFREC As Double
    Dim mTotCreditPCFREC As Double
    ''' <summary>
    ''' None of these XML or reader objects exists until code creates it. An XmlTextWriter or
    ''' XmlTextReader keeps its underlying stream open until it is closed.
    ''' </summary>
    Dim xDoc As System.Xml.XmlDocument
    Dim Xml1 As System.Xml.XmlTextWriter
    Dim Xml2 As System.Xml.XmlTextReader
    ''' <summary>
    ''' A StringReader reads an in-memory string and can serve as the source for an XmlTextReader.
    ''' </summary>
    Dim Leitor As System.IO.StringReader
End Class
