' The example host: a form holding a CRCalendar. Writes each Change and TrapErro on standard output;
' an optional date argument is handed to the calendar through Data and Refresh.
Module Program
  <STAThread()> _
  Sub Main(ByVal args() As String)
    Dim form As New Form With {.Text = "CRCldar80"}
    Dim cal As New CRCalendar
    AddHandler cal.Change, Sub() Console.WriteLine("Change " & cal.Data)
    AddHandler cal.TrapErro, Sub(CodErro, Descricao) Console.WriteLine("TrapErro " & CodErro & " " & Descricao)
    form.Controls.Add(cal)
    If args.Length > 0 Then
      cal.Data = args(0)
      cal.Refresh()
    End If
    Application.Run(form)
  End Sub
End Module
