''' <summary>
''' Hauptmenü von Bingo; wird es geschlossen, endet das Programm.
''' </summary>
Public Class frm_hauptmenü
  Inherits Form

  Public Sub New()
    Text = "Bingo - Hauptmenü"
  End Sub
End Class
