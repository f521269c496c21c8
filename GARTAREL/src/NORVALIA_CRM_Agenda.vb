''' <summary>
''' A calendar form that loads appointments from the XML file at fPCFAGE when it opens, binds a
''' fixed list of six contacts to the schedule's contact storage, and starts in month view. The same
''' file is rewritten by export from the save button, from the return button and when the form
''' closes. Menu items only switch the schedule's view or jump to today.
''' </summary>
Public Class NORVALIA_CRM_Agenda

  ''' <summary>
  ''' Backing list for the schedule's contacts; the mappings set on load read each item's Name and
  ''' Id members.
  ''' </summary>
  Private contactos As ArrayList

  Private Sub NORVALIA_CRM_Agenda_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
    ' When the file is missing, import is skipped and the storage starts empty; the first export
    ' writes the file.
    If IO.File.Exists(fPCFAGE) Then
      C1Schedule1.DataStorage.Import(fPCFAGE, C1.C1Schedule.FileFormatEnum.XML)
    End If

    contactos = New ArrayList
    contactos.Add(New Contacto(0, "Pessoa 1"))
    contactos.Add(New Contacto(1, "Pessoa 2"))
    contactos.Add(New Contacto(2, "Pessoa 3"))
    contactos.Add(New Contacto(3, "Pessoa 4"))
    contactos.Add(New Contacto(4, "Pessoa 5"))
    contactos.Add(New Contacto(5, "Pessoa 6"))

    ' Points the storage at each Contacto's Name for display text and Id as its index.
    C1Schedule1.DataStorage.ContactStorage.Mappings.TextMapping.MappingName = "Name"
    C1Schedule1.DataStorage.ContactStorage.Mappings.IndexMapping.MappingName = "Id"
    C1Schedule1.DataStorage.ContactStorage.DataSource = contactos


    Me.NicePanel2.HeaderText = "Agenda - Operador " & Dranovik1.mOperID & " - " & Dranovik1.mOperName

    Me.C1Schedule1.ViewType = C1.Win.C1Schedule.ScheduleViewEnum.MonthView

  End Sub

  Private Sub btnReturn_Click(sender As System.Object, e As System.EventArgs) Handles btnReturn.Click
    ' Writes the schedule to the file before the form is disposed, so the latest edits are kept.
    C1Schedule1.DataStorage.Export(fPCFAGE, C1.C1Schedule.FileFormatEnum.XML)
    Me.Dispose()
  End Sub

  Private Sub btnSave_Click(sender As System.Object, e As System.EventArgs) Handles btnSave.Click
    C1Schedule1.DataStorage.Export(fPCFAGE, C1.C1Schedule.FileFormatEnum.XML)
  End Sub

  Private Sub TodayToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles TodayToolStripMenuItem.Click
    Me.C1Schedule1.GoToDate(Date.Today)
  End Sub

  Private Sub MonthViewToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles MonthViewToolStripMenuItem.Click
    Me.C1Schedule1.ViewType = C1.Win.C1Schedule.ScheduleViewEnum.MonthView
  End Sub

  Private Sub WeekViewToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles WeekViewToolStripMenuItem.Click
    Me.C1Schedule1.ViewType = C1.Win.C1Schedule.ScheduleViewEnum.WeekView
  End Sub

  Private Sub WorkWeekViewToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles WorkWeekViewToolStripMenuItem.Click
    Me.C1Schedule1.ViewType = C1.Win.C1Schedule.ScheduleViewEnum.WorkWeekView
  End Sub

  Private Sub DayViewToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DayViewToolStripMenuItem.Click
    Me.C1Schedule1.ViewType = C1.Win.C1Schedule.ScheduleViewEnum.DayView
  End Sub

  Private Sub NORVALIA_CRM_Agenda_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    ' Saves on every close path, including the window's own close button, which never goes through
    ' btnReturn.
    C1Schedule1.DataStorage.Export(fPCFAGE, C1.C1Schedule.FileFormatEnum.XML)
  End Sub

End Class
