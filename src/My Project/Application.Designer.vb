Namespace My
    Partial Friend Class MyApplication
        ''' <summary>
        ''' Frm_ChinhSua, the menu of all classes, is the main form; the command-line argument
        ''' frm_Chinh starts the older car menu instead.
        ''' </summary>
        Protected Overrides Sub OnCreateMainForm()
            If My.Application.CommandLineArgs.Contains("frm_Chinh") Then
                Me.MainForm = Global.QuadaNor.frm_Chinh
            Else
                Me.MainForm = Global.QuadaNor.Frm_ChinhSua
            End If
        End Sub
    End Class
End Namespace
