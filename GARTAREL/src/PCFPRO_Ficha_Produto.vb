' Declares the fields of a Windows Forms form: an Infragistics tab control with its pages, ActiveX
' PowerEdit input controls, standard labels, two Infragistics buttons, save and open file dialogs,
' and four private state fields. Each control field is Friend WithEvents, so methods of this class
' can bind to its events with Handles clauses. Assigning a new instance to one of these fields
' moves those bindings onto the new instance.
Partial Public Class PCFPRO_Ficha_Produto
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' An UltraTabControl has one shared-controls page whose child controls appear on every tab. It
    ''' sits alongside the per-tab pages PFicha and PNotas.
    ''' </summary>
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    ''' <summary>
    ''' Despite its name, this field holds the tab control itself, not a page. PFicha and PNotas are
    ''' its UltraTabPageControl pages.
    ''' </summary>
    Friend WithEvents UltraPage2 As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents PFicha As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents PNotas As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    ''' <summary>
    ''' The Ax prefix marks a Windows Forms wrapper around an ActiveX control. The COM control must
    ''' be registered on the machine, and the form must run on an STA thread, before these fields
    ''' can be created.
    ''' </summary>
    Friend WithEvents sProduct As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sName As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sRef As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sBarras As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sRefGen As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sWarn As AxPOWEREDITLib.AxPowerEdit
    ''' <summary>
    ''' UltraButton comes from the Infragistics library rather than being the standard Button, but
    ''' WithEvents still exposes its Click event for Handles clauses.
    ''' </summary>
    Friend WithEvents btnConnect As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnSavePic As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents sStkAct As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sStkOut As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sStkIn As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sStkIni As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEPmc As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sPmcDt As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents sLastClo As AxPOWEREDITLib.AxPowerEdit
    ''' <summary>
    ''' Dialogs are components, not controls, so they take no place in the layout. ShowDialog
    ''' returns a DialogResult and leaves the chosen path in FileName.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents sPMCInit As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents sStkVal As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sStkValAct As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sOrder As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sVMin As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sStkMin As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCompraMin As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents sStkVirtual As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEncFor As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEncCli As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents sPrcMin As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sVen6E As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sVen5E As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sVen4E As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sVen3E As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sVen2E As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sVen1E As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label

    ''' <summary>
    ''' These are plain private state, not designer controls. Without WithEvents they carry no event
    ''' bindings and are not part of the form's layout.
    ''' </summary>
    Private mImageFile As String
    Private mOrigNotes As String
    ''' <summary>
    ''' Numeric fields start at zero, while mImageFile and mOrigNotes start as Nothing until code in
    ''' this class assigns them, so reads before that point must allow for these defaults.
    ''' </summary>
    Private nImageID As Double
    Private nNativeImageHandle As Integer
End Class
