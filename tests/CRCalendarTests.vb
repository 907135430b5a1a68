' Each job of the calendar through a real CRCalendar on a shown form, under pt-BR, then the rules
' and error paths they rest on.
Public Class CRCalendarTests
  Implements IDisposable

  ''' <summary>
  ''' Each test gets a new form and calendar, and Dispose closes the form with the calendar inside
  ''' it.
  ''' </summary>
  Private ReadOnly mForm As New Form
  Private ReadOnly mCal As CRCalendar
  Private ReadOnly mErros As New List(Of String)
  Private mChanges As Integer

  Public Sub New()
    ' The culture is set before the calendar is built, so strings such as "15/03/2025" are read
    ' day first and month names come out in Portuguese.
    Thread.CurrentThread.CurrentCulture = New CultureInfo("pt-BR")
    mCal = New CRCalendar
    AddHandler mCal.Change, Sub() mChanges += 1
    AddHandler mCal.TrapErro, Sub(CodErro, Descricao) mErros.Add(CodErro & " " & Descricao)
    mForm.Controls.Add(mCal)
    ' ShowsTodaysMonth expects one Change by this point without resetting the count, so showing
    ' the form is what first fills the grid.
    mForm.Show()
  End Sub

  Public Sub Dispose() Implements IDisposable.Dispose
    mForm.Dispose()
  End Sub

  Private ReadOnly Property MesAno() As String
    Get
      Return mCal.Controls("txMesAno").Text
    End Get
  End Property

  ''' <summary>
  ''' Scans all 38 cells, 0 to 37, by caption and returns -1 when no cell shows the day.
  ''' </summary>
  Private Function DayIndex(ByVal day As Integer) As Short
    For index As Short = 0 To 37
      If mCal.Label8(index).Caption = CStr(day) Then Return index
    Next
    Return -1
  End Function

  Private Function DayCell(ByVal day As Integer) As Label
    Return mCal.Label8(DayIndex(day))
  End Function

  ' As a mouse click on the cell raises it.
  Private Sub ClickDay(ByVal day As Integer)
    ' OnClick is protected, so it is called through reflection; the Click it raises goes through
    ' the control array to the calendar's Label8_Click with the cell's index.
    GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(DayCell(day), New Object() {EventArgs.Empty})
  End Sub

  Private Sub ShowDate(ByVal data As String)
    mCal.Data = data
    mCal.Refresh()
    ' The count is reset after Refresh, so later asserts count only the test's own Changes.
    mChanges = 0
  End Sub

  <Fact>
  Public Sub ShowsTodaysMonth()
    Dim today As Date = Date.Today
    ' The month text is title-cased, so "março 2025" is compared as "Março 2025".
    Assert.Equal(CultureInfo.CurrentCulture.TextInfo.ToTitleCase(today.ToString("MMMM yyyy")), MesAno)
    Dim index As Short = DayIndex(today.Day)
    ' Monday is column 0 and Sunday column 6: Sunday's DayOfWeek 0 gives (0+6) Mod 7 = 6, and
    ' Wednesday's 3 gives 2.
    Assert.Equal((CInt(today.DayOfWeek) + 6) Mod 7, index Mod 7)
    Assert.Equal(Color.White.ToArgb(), mCal.Label8(index).BackColor.ToArgb())
    Assert.Equal(VBLibrary.VB6BorderStyleConstants.FixedSingle, mCal.Label8(index).BorderStyle)
    ' Cells 6, 13, 20, 27 and 34 are the Sunday column.
    For sunday As Short = 6 To 34 Step 7
      If sunday <> index AndAlso mCal.Label8(sunday).Caption <> "" Then Assert.Equal(Color.Lime.ToArgb(), mCal.Label8(sunday).BackColor.ToArgb())
    Next
    Assert.Equal("", mCal.Label8(37).Caption)
    Assert.Equal(VBLibrary.VB6BorderStyleConstants.None, mCal.Label8(37).BorderStyle)
    Assert.Equal(1, mChanges)
  End Sub

  <Fact>
  Public Sub ShowsADate()
    mChanges = 0
    mCal.Data = "15/03/2025"
    mCal.Refresh()
    Assert.Equal("Março 2025", MesAno)
    ' The Designer lays Label8_005 out in the sixth column, under the second S.
    Assert.Equal("Label8_005", DayCell(1).Name)
    ' 1 March 2025 is a Saturday in cell 5, so the 15th is in cell 5+14 = 19.
    Assert.Equal(Color.White.ToArgb(), mCal.Label8(19).BackColor.ToArgb())
    Assert.Equal(31, mCal.DiasNoMes)
    Assert.Equal(1, mChanges)
  End Sub

  <Fact>
  Public Sub ShowsADateByParts()
    mChanges = 0
    mCal.Mes = 3
    mCal.Dia = 15
    mCal.Ano = 2025
    mCal.Refresh()
    Assert.Equal("Março 2025", MesAno)
    Assert.Equal("15/03/2025", mCal.Data)
    Assert.Equal(Color.White.ToArgb(), DayCell(15).BackColor.ToArgb())
    Assert.Equal(1, mChanges)
  End Sub

  <Fact>
  Public Sub MarksADay()
    ShowDate("15/03/2025")
    ' RGB(255, 0, 0) is the OLE red, which the cell shows as Color.Red.
    mCal(10) = RGB(255, 0, 0)
    Assert.Equal(Color.Red.ToArgb(), DayCell(10).BackColor.ToArgb())
    Assert.Empty(mErros)
  End Sub

  <Fact>
  Public Sub PicksADayAndGivesThePickedBeforeItsColourBack()
    ShowDate("15/03/2025")
    ClickDay(16)
    Assert.Equal(Color.White.ToArgb(), DayCell(16).BackColor.ToArgb())
    ' The 15th, a Saturday, goes back to Silver; the 16th, a Sunday, goes back to Lime once the
    ' 20th is picked.
    Assert.Equal(Color.Silver.ToArgb(), DayCell(15).BackColor.ToArgb())
    ClickDay(20)
    Assert.Equal(Color.White.ToArgb(), DayCell(20).BackColor.ToArgb())
    Assert.Equal(Color.Lime.ToArgb(), DayCell(16).BackColor.ToArgb())
    Assert.Equal(20, mCal.Dia)
    Assert.Equal("20/03/2025", mCal.Data)
    Assert.Equal(2, mChanges)
  End Sub

  <Fact>
  Public Sub DisablesAndEnablesTheDayGrid()
    mCal.Habilitado = False
    Assert.False(DayCell(1).Enabled)
    mCal.Habilitado = True
    Assert.True(DayCell(1).Enabled)
  End Sub

  <Fact>
  Public Sub MonthLayout_SundayStartLeapYearAndShortDates()
    ' 1 June 2025 is a Sunday, so it lands in cell 6 and cell 5 stays blank with no border.
    ShowDate("1/6/2025")
    Assert.Equal("01/06/2025", mCal.Data)
    Assert.Equal("1", mCal.Label8(6).Caption)
    Assert.Equal(VBLibrary.VB6BorderStyleConstants.None, mCal.Label8(5).BorderStyle)
    ShowDate("10/02/2024")
    Assert.Equal(29, mCal.DiasNoMes)
    ' February 2024 starts on a Thursday in cell 3, so the 29th is in cell 3+28 = 31; February
    ' 2025 starts in cell 5 and ends at cell 32.
    Assert.Equal("29", mCal.Label8(31).Caption)
    ShowDate("10/02/2025")
    Assert.Equal(28, mCal.DiasNoMes)
    Assert.Equal("", mCal.Label8(33).Caption)
  End Sub

  <Fact>
  Public Sub Errors_RaiseTrapErroAndChangeNothing()
    mChanges = 0
    Dim data As String = mCal.Data
    Dim mesAnoAntes As String = MesAno
    mCal.Data = "31/02/2025"
    mCal.Data = ""
    Assert.Equal(data, mCal.Data)
    mCal.Mes = 13
    Assert.Equal(CShort(Date.Today.Month), mCal.Mes)
    mCal.Mes = 4
    mCal.Dia = 31
    mCal(0) = RGB(255, 0, 0)
    mCal(32) = RGB(255, 0, 0)
    mCal.Ano = 0
    mCal.Refresh()
    ' One message for each bad call, in call order; the last one follows from year 0.
    Assert.Equal(New String() {"30006 Data inválida!", "30006 Data inválida!", "30005 Mês inválido!", "31004 Dia inválido!", "30004 Dia inválido!", "30004 Dia inválido!", "30003 Ano não informado!"}, mErros)
    Assert.Equal(mesAnoAntes, MesAno)
    Assert.Equal(0, mChanges)
  End Sub
End Class
