Imports System.IO
Imports System.Text

''' <summary>
''' One INI file, read and written like the Windows profile-string calls: a missing file, section or
''' key gives the default, section and key names ignore case, and a write creates what is missing
''' and keeps every other line of the file.
''' </summary>
Public Class SyrinoINI
    Private Datei As String

    Public Sub New(ByVal Pfad As String)
        Datei = Pfad
    End Sub

    ''' <summary>
    ''' Returns the value of Schluessel in Sektion, cut to Groesse - 1 characters as the profile
    ''' call cuts it to its buffer. Quotes around the whole value are dropped.
    ''' </summary>
    Public Function WertLesen(ByVal Sektion As String, ByVal Schluessel As String, ByVal Standard As String, ByVal Groesse As Integer) As String
        Dim Wert As String = Standard
        Dim Zeilen As List(Of String) = ZeilenLesen()
        Dim Zeile As Integer = SchluesselSuchen(Zeilen, Sektion, Schluessel)
        If Zeile >= 0 Then
            Wert = Zeilen(Zeile).Substring(Zeilen(Zeile).IndexOf("=") + 1).Trim()
            If Wert.Length >= 2 AndAlso (Wert.StartsWith("""") And Wert.EndsWith("""") Or Wert.StartsWith("'") And Wert.EndsWith("'")) Then
                Wert = Wert.Substring(1, Wert.Length - 2)
            End If
        End If
        If Wert.Length > Groesse - 1 Then Wert = Wert.Substring(0, Math.Max(Groesse - 1, 0))
        Return Wert
    End Function

    ''' <summary>
    ''' Sets Schluessel in Sektion to Wert: an existing key line is replaced, a new key goes after the
    ''' last entry of its section, and a new section is added at the end of the file.
    ''' </summary>
    Public Sub WertSchreiben(ByVal Sektion As String, ByVal Schluessel As String, ByVal Wert As String)
        Dim Zeilen As List(Of String) = ZeilenLesen()
        Dim Eintrag As String = Schluessel & "=" & Wert
        Dim Zeile As Integer = SchluesselSuchen(Zeilen, Sektion, Schluessel)
        If Zeile >= 0 Then
            ' The key keeps the spelling it has in the file.
            Zeilen(Zeile) = Zeilen(Zeile).Substring(0, Zeilen(Zeile).IndexOf("=") + 1) & Wert
        Else
            Dim Kopf As Integer = SektionSuchen(Zeilen, Sektion)
            If Kopf < 0 Then
                Zeilen.Add("[" & Sektion & "]")
                Zeilen.Add(Eintrag)
            Else
                Dim Letzte As Integer = Kopf
                For i As Integer = Kopf + 1 To Zeilen.Count - 1
                    If IstKopf(Zeilen(i)) Then Exit For
                    If Zeilen(i).Trim() <> "" Then Letzte = i
                Next
                Zeilen.Insert(Letzte + 1, Eintrag)
            End If
        End If
        File.WriteAllLines(Datei, Zeilen, Encoding.Default)
    End Sub

    Private Function ZeilenLesen() As List(Of String)
        If Not File.Exists(Datei) Then Return New List(Of String)
        Return New List(Of String)(File.ReadAllLines(Datei, Encoding.Default))
    End Function

    Private Shared Function IstKopf(ByVal Zeile As String) As Boolean
        Dim z As String = Zeile.Trim()
        Return z.StartsWith("[") And z.EndsWith("]")
    End Function

    Private Shared Function SektionSuchen(ByVal Zeilen As List(Of String), ByVal Sektion As String) As Integer
        For i As Integer = 0 To Zeilen.Count - 1
            If IstKopf(Zeilen(i)) AndAlso String.Equals(Zeilen(i).Trim().Trim("["c, "]"c).Trim(), Sektion, StringComparison.OrdinalIgnoreCase) Then Return i
        Next
        Return -1
    End Function

    ''' <summary>
    ''' Index of the line that holds Schluessel in Sektion, or -1.
    ''' </summary>
    Private Shared Function SchluesselSuchen(ByVal Zeilen As List(Of String), ByVal Sektion As String, ByVal Schluessel As String) As Integer
        Dim Kopf As Integer = SektionSuchen(Zeilen, Sektion)
        If Kopf < 0 Then Return -1
        For i As Integer = Kopf + 1 To Zeilen.Count - 1
            If IstKopf(Zeilen(i)) Then Exit For
            Dim Gleich As Integer = Zeilen(i).IndexOf("=")
            If Gleich > 0 AndAlso String.Equals(Zeilen(i).Substring(0, Gleich).Trim(), Schluessel, StringComparison.OrdinalIgnoreCase) Then Return i
        Next
        Return -1
    End Function
End Class
