Imports System.IO.Compression
Imports System.Security
Imports System.Management
Imports Microsoft.Win32

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class BuS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The designer passes this container to non-visual components such as the tooltip, the timers
    ''' and the context menus. Disposing the container disposes all of them.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

#Region "#Globale Variablen"
    ''' <summary>
    ''' The class is Friend, so Public members here reach no further than this assembly. Changing
    ''' the value makes reads and writes use a different name. Values stored under the old name are
    ''' then no longer found.
    ''' </summary>
    Public Const Key As String = "BuS" ' Windows Registrierungs Verzeichnis
    Public aktuall As Boolean
    ' Sollen kein neues Dia erzeugt sondern ein Bildwechsel in dem bestehenden Dia vorgezeogen werden, muss die SelectObj als global Definiert werden.
    Public DiaSelectObj As PictureBox
    ''' <summary>
    ''' This is Nothing until assigned, so check it before dereferencing.
    ''' </summary>
    Public DiaMoveObj As PictureBox
    ''' <summary>
    ''' Because this is a constant, changing it changes the prefix for every file made from now on.
    ''' Files that already carry the old prefix will no longer share the name part with new ones.
    ''' </summary>
    Public Const DateiKennung As String = "AskPbl_" ' Gemeinsames Namesding dieser erstellten Dateien
    ''' <summary>
    ''' This is Nothing, not an empty string, until the edit field has been opened once.
    ''' </summary>
    Private SeitennamenVor As String ' Inhalt des Seitennamens im EditFeld beim öffnen
    Private SeitennamenNach As String ' Inhalt des Seitennamens im EditFeld nach dem verlassen
    ''' <summary>
    ''' Like the other Boolean fields below, this starts as False when the form is created.
    ''' </summary>
    Private InfoTextGeändert As Boolean
    Private BilderVerschieben As Boolean
    Private DoppelKlickOK As Boolean
    Public UpdateBeenden As Boolean
    ''' <summary>
    ''' Until it is assigned, this holds 0, which is FormWindowState.Normal. Restoring the window
    ''' from it before any value is saved therefore gives a normal window, never a minimized or
    ''' maximized one.
    ''' </summary>
    Public FensterVorBib As FormWindowState

#End Region
End Class
