''' <summary>
''' Shows a text file's contents in contenido and reports the user's choice through DialogResult: OK
''' from btnOK, Abort from btnCANCEL.
''' </summary>
Public Class informeErrores
    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

    End Sub


    Private Sub btnCANCEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCANCEL.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Abort
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    ''' <summary>
    ''' Returns True once the whole file is read and False on any failure, which may leave the box
    ''' already cleared. A byte order mark overrides the default encoding.
    ''' </summary>
    Function loadFile(ByVal f As String) As Boolean
        Try

            Using sr As New IO.StreamReader(f, System.Text.Encoding.Default, True)
                contenido.Text = ""
                contenido.Text = sr.ReadToEnd()
            End Using
            Return True
        Catch ex As Exception
        End Try
        Return False
    End Function
End Class
