Option Explicit On

Imports System.Windows.Forms
Module Start

  Public strPI As String = "Programminformation"
  Public Zahlen_noch_zu_ziehen As Integer
  Public gezogen As Integer
  Public arrZahlen(75) As Byte
  Public maxZahl As Integer
  Public Obergrenze As Integer
  Public Untergrenze As Integer
  Public oListZahlen As New ArrayList
  Public Bingomöglich_mit_Zahlen As Integer
  ''' <summary>
  ''' Upper bound 75 gives 76 slots, indexes 0 to 75.
  ''' </summary>
  Public Zahl(75) As Integer
  Public FeldSpielkarte(20, 25) As Integer        'es kommt jede Zahl nur 1 mal vor; daraus folgt, daß beginnend mit dem ersten Feld, die 1. Zahl stehen bleiben sollte, die übrigen Zahlen im entsprechende Feld rutschen sollen
  Public strPfadprogramm As String
  Public Karte As Byte
  Public strSpiel As String
  Public strBuchstabe As String
  Public strZahl As String
  Public Z As Integer

  Public lblArray_Gezogene_Zahlen(75) As Label
  Public BravoMö, IndiaMö, NovemberMö, GolfMö, OskarMö As Integer
  Public BravoFer, IndiaFer, NovemberFer, GolfFer, OskarFer As Integer
  Public Bravo, India, November, Golf, Oskar As Integer
  Public BravoGez, IndiaGez, NovemberGez, GolfGez, OskarGez As Integer

  Public Flag_US_Form As Boolean


  ''' <summary>
  ''' Windows Forms needs a single-threaded apartment for dialogs and clipboard.
  ''' </summary>
  <STAThread>
  Sub main()
    Beep()
    ' Set before the menu opens, so every form can rely on it.
    strPfadprogramm = My.Application.Info.DirectoryPath
    ' Blocks until the main menu closes, which ends the program.
    Application.Run(New frm_hauptmenü())
  End Sub
End Module
