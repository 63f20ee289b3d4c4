''' <summary>
''' The hardware-lock check that login runs after each sign-in attempt (lock_check). It asks the
''' lock's driver (stubs/HardwareLock here: no lock is present) and, when a lock answers, marks
''' main.ToolStripButton12 with the text that main's FormClosing looks for. Either way it closes
''' itself at once.
''' </summary>
Public Class start
    ''' <summary>
    ''' The check window does not take the focus from the sign-in or main window.
    ''' </summary>
    Protected Overrides ReadOnly Property ShowWithoutActivation() As Boolean
        Get
            Return True
        End Get
    End Property

    Private Sub start_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        Try
            If HardwareLock.Find() = True Then
                main.ToolStripButton12.Text = "فعال شده با قفل"
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Closing here rather than in Load: under Mono a form closed inside its own Load stays in
    ''' Application.OpenForms after it is disposed. The closed default instance is disposed and
    ''' My.Forms makes a new one at the next start.Show().
    ''' </summary>
    Private Sub start_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        Me.Close()
    End Sub
End Class
