' Windows Forms dialog state for editing a CONF.INI file: each setting name has a paired
' container_ string, plus open/save dialogs, a file number and the German prompt strings. Field
' initializers run first, then the constructor builds the controls, and Dispose releases the
' designer's components before the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm_confini
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each plain field has a matching container_ field below; all of them start as Nothing.
    ''' </summary>
    Dim il2 As String
    Dim window As String
    Dim glprovider As String
    Dim glproviders As String
    Dim conf_net As String
    Dim maxlag As String
    Dim chat As String
    Dim game As String
    Dim hotkeygame As String
    Dim hotkeygui As String
    Dim hookviewflyconfig As String
    Dim hookview As String
    Dim hookviewconfig As String
    Dim hotkeybuilder As String
    Dim mousexyz As String
    Dim mousexyzconfig As String
    Dim hotkeyconsole As String
    Dim console As String
    Dim sound As String
    Dim rts As String
    Dim rtsmouse As String
    Dim rtsjoystick As String
    Dim renderdirectx As String
    Dim renderopengl As String
    Dim dgen As String
    Dim container_il2 As String
    Dim container_window As String
    Dim container_glprovider As String
    Dim container_glproviders As String
    Dim container_net As String
    Dim container_maxlag As String
    Dim container_chat As String
    Dim container_game As String
    Dim container_hotkeygame As String
    Dim container_hotkeygui As String
    Dim container_hookviewflyconfig As String
    Dim container_hookview As String
    Dim container_hookviewconfig As String
    Dim container_hotkeybuilder As String
    Dim container_mousexyz As String
    Dim container_mousexyzconfig As String
    Dim container_hotkeyconsole As String
    Dim container_console As String
    Dim container_sound As String
    Dim container_rts As String
    Dim container_rtsmouse As String
    Dim container_rtsjoystick As String
    Dim container_renderdirectx As String
    Dim container_renderopengl As String
    Dim container_dgen As String
    Dim Conf_open As New OpenFileDialog
    Dim Conf_save As New SaveFileDialog
    Dim Conf_O_name As String
    ''' <summary>
    ''' FreeFile runs once per form instance while the fields are initialized, so it returns the
    ''' number that was free at that moment without reserving it.
    ''' </summary>
    Dim Conf_datNR As Integer = FreeFile()
    Dim Conf_zwitxt As String
    Dim Conf_neu As String

    ''' <summary>
    ''' Because Absatz is vbNewLine, mldg_save puts a blank line between its two sentences.
    ''' </summary>
    Dim Absatz As String = vbNewLine
    Dim mldg_save As String = "Die CONF.INI wurde geändert!" + Absatz + Absatz + "Sollen die Änderungen gespeichert werden?"
    Dim mldg_success As String = "Die CONF.INI wurde erfolgreich gespeichert!"

    Dim Creator As String = ";Briefing created by Maxi's CalleFen"

    ''' <summary>
    ''' Field initializers, including FreeFile and both dialogs, have already run before
    ''' InitializeComponent is called.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if disposing the components throws.
        Try
            ' The components are disposed only on an explicit Dispose call and only if the
            ' designer created them.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
