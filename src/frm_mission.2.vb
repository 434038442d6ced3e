Partial Public Class frm_mission
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared, so one value serves every instance of this form and is set once, when the class is
    ''' first used. Assigning it later changes the folder for every reader from then on.
    ''' Application.StartupPath has no trailing separator, so a file name must be joined with one.
    ''' </summary>
    Public Shared misDatPfad As String = Application.StartupPath.ToString

End Class
