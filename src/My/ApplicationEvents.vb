Imports System.Reflection

Namespace My

    ' Eventi di MyApplication: Startup, Shutdown, UnhandledException, StartupNextInstance,
    ' NetworkAvailabilityChanged.
    Partial Friend Class MyApplication

        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            AddHandler System.Windows.Forms.Application.Idle, AddressOf seguiFinestreModali
        End Sub

        Private Shared ReadOnly finestreModali As New List(Of Form)

        ''' <summary>
        ''' Mono disables the other windows while a modal window is open and enables them again only
        ''' when it is closed, not when it is disposed, which is how most of the program's dialogs
        ''' end; Windows enables them again in both cases. So each modal window is followed, and the
        ''' windows that it disabled are enabled again when it is disposed; a window left disabled
        ''' by a modal window that was gone before it was seen is enabled when the program is idle.
        ''' </summary>
        Friend Shared Sub seguiFinestreModali(ByVal sender As Object, ByVal e As EventArgs)
            Dim disabilitate As FieldInfo = GetType(Form).GetField("disabled_by_showdialog", BindingFlags.NonPublic Or BindingFlags.Instance)
            If disabilitate Is Nothing Then Exit Sub
            Dim aperte As List(Of Form) = System.Windows.Forms.Application.OpenForms.Cast(Of Form).ToList()
            Dim bloccate As New List(Of Form)
            For Each finestra As Form In aperte.Where(Function(f) f.Modal)
                Dim daRiabilitare As List(Of Form) = CType(disabilitate.GetValue(finestra), ArrayList).Cast(Of Form).ToList()
                bloccate.AddRange(daRiabilitare)
                If Not finestreModali.Contains(finestra) Then
                    finestreModali.Add(finestra)
                    AddHandler finestra.Disposed,
                        Sub()
                            finestreModali.Remove(finestra)
                            For Each altra As Form In daRiabilitare
                                If Not altra.IsDisposed Then altra.Enabled = True
                            Next
                        End Sub
                End If
            Next
            For Each finestra As Form In aperte
                If Not finestra.Enabled AndAlso Not bloccate.Contains(finestra) Then finestra.Enabled = True
            Next
        End Sub
    End Class
End Namespace
