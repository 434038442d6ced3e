''' <summary>
''' Answers the modal windows (MsgBox, file dialogs) that a job opens while a test runs it: each
''' time a new modal window shows, the next answer is called with it. The texts of the answered
''' windows are kept in Gesehen.
''' </summary>
Public Class Dialogwaechter
    Implements IDisposable

    Private WithEvents Uhr As New Timer With {.Interval = 50}
    Private ReadOnly Antworten As New Queue(Of Action(Of Form))
    Private ReadOnly Erledigt As New List(Of Form)
    Public ReadOnly Gesehen As New List(Of String)

    Public Sub New(ParamArray antworten() As Action(Of Form))
        For Each a In antworten
            Me.Antworten.Enqueue(a)
        Next
        Uhr.Start()
    End Sub

    Private Sub Uhr_Tick(sender As Object, e As EventArgs) Handles Uhr.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.Modal AndAlso f.Visible AndAlso Not Erledigt.Contains(f) AndAlso Antworten.Count > 0 Then
                Erledigt.Add(f)
                Gesehen.Add(f.Text & ": " & String.Join(" ", Texte(f)))
                Antworten.Dequeue()(f)
                Exit For
            End If
        Next
    End Sub

    ''' <summary>Every text shown by the window's controls, a message box's own text included.</summary>
    Public Shared Function Texte(c As Control) As List(Of String)
        Dim l As New List(Of String)
        Dim feld = c.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        If feld IsNot Nothing Then l.Add(feld.GetValue(c))
        For Each k As Control In c.Controls
            If k.Text <> "" Then l.Add(k.Text)
            l.AddRange(Texte(k))
        Next
        Return l
    End Function

    ''' <summary>Closes the window with the given result (Yes, No, OK, Cancel).</summary>
    Public Shared Function Ergebnis(r As DialogResult) As Action(Of Form)
        Return Sub(f) f.DialogResult = r
    End Function

    ''' <summary>Types a full path into a file dialog and presses its Open/Save button.</summary>
    Public Shared Function Datei(pfad As String) As Action(Of Form)
        Return Sub(f)
                   Dim box = Alle(f).OfType(Of ComboBox).First(Function(c) c.Visible AndAlso c.DropDownStyle = ComboBoxStyle.DropDown)
                   box.Text = pfad
                   Alle(f).OfType(Of Button).First(Function(b) b.Visible AndAlso (b.Text.Replace("&", "") = "Open" Or b.Text.Replace("&", "") = "Save")).PerformClick()
               End Sub
    End Function

    ''' <summary>Chooses a folder in Mono's folder dialog (through the dialog its tree belongs to) and presses OK.</summary>
    Public Shared Function Ordner(pfad As String) As Action(Of Form)
        Return Sub(f)
                   Dim baum = Alle(f).OfType(Of TreeView).First()
                   Dim dlg As FolderBrowserDialog = baum.GetType().GetField("parentDialog", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(baum)
                   dlg.SelectedPath = pfad
                   Alle(f).OfType(Of Button).First(Function(b) b.Text = "OK").PerformClick()
               End Sub
    End Function

    Private Shared Function Alle(c As Control) As List(Of Control)
        Dim l As New List(Of Control)
        For Each k As Control In c.Controls
            l.Add(k)
            l.AddRange(Alle(k))
        Next
        Return l
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Uhr.Dispose()
    End Sub
End Class

''' <summary>What several tests need of the program beside its windows.</summary>
Public Module Testumgebung
    ''' <summary>
    ''' The program's folder (My.Application.Info.DirectoryPath), where CalleFen.ini, karten\ and
    ''' CalleFen.chm lie. Info is not asked here: asked first from the test assembly, it would describe
    ''' that assembly for every later test.
    ''' </summary>
    Public ReadOnly Programmordner As String = Path.GetDirectoryName(GetType(CalleFen.frm_mdiCalleFen).Assembly.Location)

    ''' <summary>Pumps messages until bis is true, at most for the given seconds; returns bis().</summary>
    Public Function Warten(bis As Func(Of Boolean), sekunden As Integer) As Boolean
        Dim ende = Date.Now.AddSeconds(sekunden)
        While Not bis() AndAlso Date.Now < ende
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
        Return bis()
    End Function
End Module
