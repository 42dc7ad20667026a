''' <summary>
''' Checks that starting Bingo opens the main menu, that the start returns once that form closes,
''' and that the program path is the assembly's folder.
''' </summary>
Public Class StartTest
  <Fact>
  Public Sub Main_OeffnetHauptmenue_UndEndetBeimSchliessen()
    Dim offen As Form = Nothing
    Dim uhr As New Timer With {.Interval = 500}
    AddHandler uhr.Tick, Sub()
                           uhr.Stop()
                           offen = Application.OpenForms(0)
                           offen.Close()
                         End Sub
    uhr.Start()
    ' Expected to block until the timer tick closes the first open form.
    Bingo.Start.main()
    Assert.IsType(Of Bingo.frm_hauptmenü)(offen)
    Assert.Equal(IO.Path.GetDirectoryName(offen.GetType().Assembly.Location), Bingo.Start.strPfadprogramm)
  End Sub
End Class
