' Closes the mission form from its cancel button, after an OK-only message box says that no
' mission map was created.
Imports Microsoft.VisualBasic.PowerPacks

Partial Public Class frm_mission
    Inherits System.Windows.Forms.Form

    Private Sub cmd_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_cancel.Click

        Dim msg As String

        msg = "Es wurde KEINE Missionskarte angelegt!"

        MsgBox(msg, MsgBoxStyle.OkOnly, "H I N W E I S !")
        Me.Close()


    End Sub
End Class
