' A month-view date picker control that keeps the selected date as separate day, month and year
' fields plus a dd/mm/yyyy string, and draws that month onto a grid of 38 day labels.
' AjustaCalendario lays out the grid and finds where day 1 falls. Label8_Click moves the white
' highlight and rebuilds the date string. Refresh redraws after the caller has set Dia, Mes and
' Ano. Bad input is not thrown but reported through the TrapErro event with a numeric code, and
' the setter or method then returns without changing state. MontaMeses must fill the month table
' before any lookup by month number.
Imports System.ComponentModel
Imports System.Runtime.InteropServices
Imports VBLibrary
Imports VBLibrary.Events

<ProgId("CRCldar77.CRCalendar"), _
  VB6Object("CRCldar77.CRCalendar"), _
  ToolboxItem(True)> _
  Public Class CRCalendar
    Inherits VB6UserControl
  ''' <summary>
  ''' TrapErro carries a numeric error code and a Portuguese description, and is raised through
  ''' TrapErroEventDispatcher rather than RaiseEvent.
  ''' </summary>
  Public Delegate Sub TrapErroEventHandler(ByVal CodErro As Integer, ByVal Descricao As String)
  Public Shadows Event TrapErro As TrapErroEventHandler
  Public Shadows Event Change As VB6EventHandler


  Dim mvarDia As Short
  Dim mvarMes As Short
  Dim mvarAno As Short
  ''' <summary>
  ''' Day count of the month last laid out, initialised or refreshed, exposed read-only through
  ''' DiasNoMes.
  ''' </summary>
  Dim mvarDiasMes As Short
  ''' <summary>
  ''' Refresh and the Show handler lay out the grid from this string.
  ''' </summary>
  Dim mvarData As String
  Dim mvarIndDia As Short '-- indice do ultimo dia marcado
  ''' <summary>
  ''' Grid index of day 1, which is its weekday column; MarcaCor adds it to a day number to find
  ''' that day's label.
  ''' </summary>
  Dim mvarOffSet As Short
  ''' <summary>
  ''' OLE colour the highlighted label had before it turned white; the next click paints it back
  ''' onto that label.
  ''' </summary>
  Dim mvarCorAnt As Integer

  '--estrutura do vetor meses
  Friend Structure TD_meses
    Dim DiasMes As Short
    Dim NomeMes As String
  End Structure

  ''' <summary>
  ''' Indexed by month number 1 to 12, so element 0 stays unused.
  ''' </summary>
  Dim mMeses(12) As TD_meses

  <System.Diagnostics.DebuggerNonUserCode()> _
  Public Sub New()
    MyBase.New()
    InitializeComponents()
  End Sub

  <System.Diagnostics.DebuggerNonUserCode()> _
  Protected Overrides Sub InitializeComponents()
    ObjectIsInitializing = True
    InitializeComponent()
    Label8 = New VB6ControlArray(Of VB6Label)(New VB6Label() {Label8_037, Label8_036, Label8_035, Label8_034, Label8_033, Label8_032, Label8_031, Label8_030, Label8_029, Label8_028, Label8_027, Label8_026, Label8_025, Label8_024, Label8_023, Label8_022, Label8_021, Label8_020, Label8_019, Label8_018, Label8_017, Label8_016, Label8_015, Label8_014, Label8_013, Label8_012, Label8_011, Label8_010, Label8_009, Label8_008, Label8_007, Label8_006, Label8_005, Label8_004, Label8_003, Label8_002, Label8_001, Label8_000})
    ObjectIsInitializing = False
  End Sub

  Public Property Dia() As Short
    '--dia corrente
    Get
      Dia = mvarDia
    End Get
    Set(ByVal Value As Short)

      ' The valid day range depends on the month, so a month must be set first.
      If mvarMes = 0 Then
        TrapErroEventDispatcher.Raise(Me, "TrapErro", 30005, "Mês inválido!")
        Exit Property
      End If
      If Value < 1 Or Value > mMeses(mvarMes).DiasMes Then
        TrapErroEventDispatcher.Raise(Me, "TrapErro", 31004, "Dia inválido!")
        Exit Property
      End If

      ' mvarData is not rebuilt here; setting Ano afterwards regenerates it before Refresh.
      mvarDia = Value
    End Set
  End Property

  Public Property Mes() As Short

    '--mes corrente
    Get
      Mes = mvarMes
    End Get
    Set(ByVal Value As Short)
      If Value < 1 Or Value > 12 Then
        TrapErroEventDispatcher.Raise(Me, "TrapErro", 30005, "Mês inválido!")

        Exit Property
      End If
      ' As with Dia, mvarData stays as it was until Ano is set.
      mvarMes = Value

    End Set
  End Property

  Public Property Ano() As Short

    '---ano corrente
    Get
      Ano = mvarAno

    End Get
    Set(ByVal Value As Short)

      ' Ano is the only one of the three setters that rebuilds mvarData, and a missing day or
      ' month defaults to 1. Setting 2024 on an empty control gives 01/01/2024, so set Dia and Mes
      ' before Ano.
      mvarAno = Value
      If mvarDia = 0 Then
        mvarDia = 1
      End If
      If mvarMes = 0 Then
        mvarMes = 1
      End If
      mvarData = VB6Methods.Format6(mvarDia & "/" & mvarMes & "/" & mvarAno, "dd/mm/yyyy")
    End Set
  End Property

  <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property DiasNoMes() As Short

    '--dias no mes
    Get
      DiasNoMes = mvarDiasMes
    End Get

  End Property

  Public Property Data() As String
    '--armazena a data corrente   


    Get
      Data = mvarData

    End Get
    Set(ByVal Value As String)


      If Not VB6Methods.IsDate6(Value) Then
        TrapErroEventDispatcher.Raise(Me, "TrapErro", 30006, "Data inválida!")

        Exit Property
      End If

      ' The Day, Month and Year calls below read the reformatted string.
      mvarData = VB6Methods.Format6(Value, "dd/mm/yyyy")

      mvarDia = DateAndTime.Day(mvarData)
      mvarMes = DateAndTime.Month(mvarData)
      mvarAno = DateAndTime.Year(mvarData)

    End Set
  End Property

  ''' <summary>
  ''' Checks month, day and year in that order, each with its own code. It then redraws the grid for
  ''' mvarData and whitens the stored day's label before raising Change.
  ''' </summary>
  Public Sub Refresh()

    If mvarMes = 0 Then
      TrapErroEventDispatcher.Raise(Me, "TrapErro", 30002, "Mês não informado!")
      Exit Sub
    End If

    If mvarDia = 0 Then
      TrapErroEventDispatcher.Raise(Me, "TrapErro", 30001, "Dia não informado!")
      Exit Sub
    End If


    If mvarAno = 0 Then
      TrapErroEventDispatcher.Raise(Me, "TrapErro", 30003, "Ano não informado!")
      Exit Sub
    End If

    If Not VB6Methods.IsDate6(mvarData) Then
      TrapErroEventDispatcher.Raise(Me, "TrapErro", 30006, "Data inválida!")
      Exit Sub
    End If

    mvarDiasMes = mMeses(mvarMes).DiasMes


    txMesAno.Text = NomeMes(mvarMes) & " " & mvarAno

    AjustaCalendario(mvarData)

    ' AjustaCalendario has just pointed mvarIndDia at the stored day's label.
    Label8(mvarIndDia).BackColor = Color.White

    VB6EventDispatcher.Raise(Me, "Change")
  End Sub

  ''' <summary>
  ''' This is the default indexed property, so assigning a colour to ctl(5) paints day 5.
  ''' </summary>
  <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
  Default Public WriteOnly Property MarcaCor(ByVal pDia As Short) As Integer
    Set(ByVal Value As Integer)

      On Error Resume Next
      '--Parametros: Value--Cor
      '              pDia --Dia do mes

      If pDia < 1 Or pDia > mMeses(mvarMes).DiasMes Then
        TrapErroEventDispatcher.Raise(Me, "TrapErro", 30004, "Dia inválido!")
        Exit Property
      Else
        ' The label index is pDia - 1 + offset, so in a month whose day 1 sits in column 2, day 10
        ' maps to label 11. The colour is also kept in mvarCorAnt, so the next click paints it
        ' onto the label highlighted until then.
        Label8(pDia - 1 + mvarOffSet).BackColor = VB6Support.FromOleColor6(Value)
        mvarCorAnt = Value
      End If

    End Set
  End Property

  ''' <summary>
  ''' Only labels holding a day are enabled by AjustaCalendario, so the caption read below is a day
  ''' number.
  ''' </summary>
  Private Sub Label8_Click(ByRef Index As Short)
    '--pegando o dia marcado
    '--jogar a cor que foi passada na propriedade de volta para a label do dia
    Label8(mvarIndDia).BackColor = VB6Support.FromOleColor6(mvarCorAnt)

    ' The clicked label's colour is saved before it turns white, so a later click can restore it.
    mvarCorAnt = VB6Support.ToOleColor6(Label8(Index).BackColor)
    'pega a cor original
    Label8(Index).BackColor = Color.White
    'aqui faz a cor de marcado
    mvarDia = CShort(Label8(Index).Caption)
    ' Month and year stay as they were; only the day comes from the clicked label.
    mvarData = VB6Methods.Format6(mvarDia & "/" & mvarMes & "/" & mvarAno, "dd/mm/yyyy")
    mvarIndDia = Index
    VB6EventDispatcher.Raise(Me, "Change")
  End Sub

  <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
  WriteOnly Property Habilitado() As Boolean
    Set(ByVal Value As Boolean)

      frCalendario.Enabled = Value
    End Set
  End Property

  ''' <summary>
  ''' Data can be set to today before MontaMeses runs because its setter never reads the month
  ''' table, while the caption and day count below do.
  ''' </summary>
  Protected Overrides Sub UserControl_Initialize_VB6()
    On Error Resume Next
    Application.EnableVisualStyles()
    VisualBasic6_Support.EnsureVB6LibraryInitialization()

    '--pega a data corrente
    Data = VB6Methods.Format6(Today, "dd/mm/yyyy")

    '-- monta o vetor  dos meses
    Call MontaMeses()

    txMesAno.Text = NomeMes(DateAndTime.Month(Data)) & " " & DateAndTime.Year(Data)

    mvarDiasMes = mMeses(DateAndTime.Month(Data)).DiasMes

  End Sub

  ''' <summary>
  ''' Blanks all 38 labels to grey, bordered and disabled, then writes the month's days starting at
  ''' day 1's weekday column. Sundays turn green, and the unused cells before and after the month
  ''' lose their borders. A 31-day month starting in column 6 ends at label 36, inside the grid.
  ''' </summary>
  Friend Sub AjustaCalendario(ByVal pData As Date)
    '--Parametros: pData--data do mes a exibir
    On Error GoTo AjustaCalendario_Err
    Dim vDiaSemana As Short
    Dim vPrimeiroDia As Short = 1
    Dim vMes As Short = DateAndTime.Month(pData)
    Dim vAno As Short = DateAndTime.Year(pData)
    Dim vData As Object = Nothing
    Dim vIndice As Short
    Dim vI As Short
    Dim vDiaMes As Short
    Dim vUltimo As Short

    '--fevereiro em ano bissexto
    mMeses(2).DiasMes = 28
    ' The table is reset to 28 on every call, so February accepts 29 in Dia and MarcaCor only
    ' while a leap-year February is laid out.
    If vMes = 2 And DateTime.IsLeapYear(vAno) Then
      mMeses(2).DiasMes = 29
    End If

    '--limpa todos os dias
    For vIndice = 0 To 37
      Label8(vIndice).Caption = ""
      Label8(vIndice).BackColor = Color.Silver
      Label8(vIndice).BorderStyle = VB6BorderStyleConstants.FixedSingle
      Label8(vIndice).Enabled = False
    Next

    '--dia da semana do primeiro dia do mes
    vData = VB6Methods.Format6(vPrimeiroDia & "/" & vMes & "/" & vAno, "dd/mm/yyyy")
    vDiaSemana = VB6Support.Weekday6(CDate(vData), vbSunday)
    If vDiaSemana = vbSunday Then
      vIndice = 6
    Else
      ' Weekday6 from vbSunday counts Sunday as 1, so Monday to Saturday land in columns 0 to 5
      ' and Sunday in column 6, matching the header S T Q Q S S D. A month starting on a Wednesday
      ' gives 4 - 2 = 2.
      vIndice = vDiaSemana - 2
    End If

    mvarOffSet = vIndice
    ' The day is read from Data, not pData, and callers pass that same date. For example, day 15
    ' with offset 2 gives label 16.
    mvarIndDia = DateAndTime.Day(CDate(Data)) + vIndice - 1

    '--dias antes do inicio do mes
    For vI = 0 To vIndice - 1
      Label8(vI).BorderStyle = VB6BorderStyleConstants.None
    Next

    '--dias do mes
    vDiaMes = 1
    vUltimo = mMeses(vMes).DiasMes - 1 + vIndice
    For vI = vIndice To vUltimo
      Label8(vI).BorderStyle = VB6BorderStyleConstants.FixedSingle
      Label8(vI).Caption = CStr(vDiaMes)
      Label8(vI).Enabled = True
      vData = VB6Methods.Format6(vDiaMes & "/" & vMes & "/" & vAno, "dd/mm/yyyy")
      If VB6Support.Weekday6(CDate(vData), vbSunday) = vbSunday Then
        Label8(vI).BackColor = VB6Support.FromOleColor6(QBColor(10))
      End If
      ' vIndice advances with vI, so after the loop it points at the first cell past the month's
      ' last day.
      vIndice = vIndice + 1
      vDiaMes = vDiaMes + 1
    Next

    '--dias depois do fim do mes
    For vI = vIndice To 37
      Label8(vI).BorderStyle = VB6BorderStyleConstants.None
    Next

    ' The day count uses the stored month mvarMes, not vMes.
    mvarDiasMes = mMeses(mvarMes).DiasMes
    ' Keep the stored day's background (green on a Sunday) so the next click restores it instead
    ' of a colour from the previous month.
    mvarCorAnt = VB6Support.ToOleColor6(Label8(mvarIndDia).BackColor)

AjustaCalendario_Exit:
    Exit Sub
AjustaCalendario_Err:
    ' Errors here go to a message box, and the method returns without raising TrapErro.
    MessageBox.Show(Err.Description)
    Resume AjustaCalendario_Exit
    Resume
  End Sub

  Friend ReadOnly Property NomeMes(ByVal pInd) As String
    '--Parametros: pInd--indice correspondendo ao mes
    get
      NomeMes = mMeses(pInd).NomeMes
    end get
  End Property

  ''' <summary>
  ''' February starts at 28 here, and AjustaCalendario adjusts it for the displayed year.
  ''' </summary>
  Friend Sub MontaMeses()
    mMeses(1).NomeMes = "Janeiro"
    mMeses(1).DiasMes = 31
    mMeses(2).NomeMes = "Fevereiro"
    mMeses(2).DiasMes = 28
    mMeses(3).NomeMes = "Março"
    mMeses(3).DiasMes = 31
    mMeses(4).NomeMes = "Abril"
    mMeses(4).DiasMes = 30
    mMeses(5).NomeMes = "Maio"
    mMeses(5).DiasMes = 31 
    mMeses(6).NomeMes = "Junho"
    mMeses(6).DiasMes = 30
    mMeses(7).NomeMes = "Julho"
    mMeses(7).DiasMes = 31
    mMeses(8).NomeMes = "Agosto"
    mMeses(8).DiasMes = 31
    mMeses(9).NomeMes = "Setembro"
    mMeses(9).DiasMes = 30
    mMeses(10).NomeMes = "Outubro"
    mMeses(10).DiasMes = 31
    mMeses(11).NomeMes = "Novembro"
    mMeses(11).DiasMes = 30
    mMeses(12).NomeMes = "Dezembro"
    mMeses(12).DiasMes = 31
  End Sub

  Private Sub UserControl_Resize() Handles MyBase.Resize
  End Sub

  ''' <summary>
  ''' Lays out the grid for the stored date, then replays a click on its label. The click whitens
  ''' that label, records its colour and raises Change.
  ''' </summary>
  Private Sub CRCalendar_Show() Handles MyBase.Show
    '--inicializar
    AjustaCalendario(CType(Data, Date))
    Call Label8_Click(mvarIndDia)
  End Sub

  Public Class TrapErroEventDispatcher
    Inherits VB6EventDispatcherBase

    Public Sub New()
    End Sub

    ''' <summary>
    ''' args_ holds the code and description in the order Raise packs them. A negative index_ calls
    ''' the single-control handler; otherwise the control-array handler also receives the index.
    ''' </summary>
    Public Overrides Sub Dispatch(ByVal handler_ As System.Delegate, ByVal index_ As Short, ByVal ParamArray args_() As Object)
      Dim CodErro As Integer = CInt(args_(0))
      Dim Descricao As String = CStr(args_(1))
      If index_ < 0 Then
        DirectCast(handler_, TrapErroEventHandler).Invoke(CodErro, Descricao)
        Exit Sub
      End If
      DirectCast(handler_, ArrayEventHandler).Invoke(index_, CodErro, Descricao)
    End Sub

    Public Sub EventHandler(ByVal CodErro As Integer, ByVal Descricao As String)
      ' Passes a handled TrapErro back to the interceptor, keeping the same argument order.
      MyBase.Interceptor.DispatchEvent(New Object() {CodErro, Descricao})
    End Sub

    ''' <summary>
    ''' The event is chosen by the name string, and the two values travel as an object array that
    ''' Dispatch unpacks.
    ''' </summary>
    Public Shared Sub Raise(ByVal sender As IVB6Component, ByVal eventName As String, ByVal CodErro As Integer, ByVal Descricao As String)
      VB6Utils.DispatchEvent(sender, eventName, New Object() {CodErro, Descricao})
    End Sub

    Public Delegate Sub ArrayEventHandler(ByRef index_ As Short, ByVal CodErro As Integer, ByVal Descricao As String)
  End Class

End Class
