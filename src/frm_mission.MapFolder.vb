Partial Public Class frm_mission
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared, so one value serves every instance of this form. cmd_ok_Click appends "\karten\" to
    ''' it, so the editor's save as sets it back to the program folder before each showing of the
    ''' picker. The folder has no trailing separator, so a file name must be joined with one.
    ''' </summary>
    Public Shared misDatPfad As String = Application.StartupPath

End Class
