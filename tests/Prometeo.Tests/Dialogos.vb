''' <summary>
''' Answers, in order, the modal windows that a job opens: each step waits for a window of its
''' type and acts on it. A window that no step waits for is cancelled and noted in Inesperados.
''' </summary>
Friend Class Dialogos
    Implements IDisposable

    Private ReadOnly reloj As New Timer With {.Interval = 100}
    Private ReadOnly pasos As New Queue(Of Tuple(Of Type, Action(Of Form)))
    Private ReadOnly vistos As New HashSet(Of Form)
    Public ReadOnly Inesperados As New List(Of String)
    Private ultimo As Date = Now

    Public Sub New()
        AddHandler reloj.Tick, AddressOf Mirar
        reloj.Start()
    End Sub

    Public Function Responder(Of T As Form)(ByVal accion As Action(Of T)) As Dialogos
        pasos.Enqueue(Tuple.Create(GetType(T), New Action(Of Form)(Sub(f) accion(DirectCast(f, T)))))
        Return Me
    End Function

    ''' <summary>Pumps messages until every step has been taken or the time runs out.</summary>
    Public Sub Esperar(Optional ByVal segundos As Integer = 20)
        Dim fin As Date = Now.AddSeconds(segundos)
        Do While pasos.Count > 0 AndAlso Now < fin
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    Private Sub Mirar(ByVal sender As Object, ByVal e As EventArgs)
        ' A download window closes by itself once its download ends or fails, however fast.
        Dim modales As List(Of Form) = Application.OpenForms.Cast(Of Form).Where(Function(f) f.Visible AndAlso f.Modal AndAlso Not TypeOf f Is myDownloadDialog).ToList()
        ' A window still open 15 s after the last answer is cancelled, so a test never hangs.
        If modales.Count > 0 AndAlso Now > ultimo.AddSeconds(15) Then
            Inesperados.Add("sin respuesta: " & modales.Last().GetType().Name)
            modales.Last().DialogResult = DialogResult.Cancel
            ultimo = Now
        End If
        For Each f As Form In modales
            ' A window that a later step waits for is left open until its turn.
            If vistos.Contains(f) OrElse pasos.Skip(1).Any(Function(p) p.Item1 Is f.GetType()) AndAlso pasos.Peek().Item1 IsNot f.GetType() Then Continue For
            vistos.Add(f)
            ultimo = Now
            If pasos.Count > 0 AndAlso pasos.Peek().Item1 Is f.GetType() Then
                ' The answer runs after this tick returns, so the timer keeps ticking for the
                ' windows that the answer itself opens.
                Dim accion As Action(Of Form) = pasos.Dequeue().Item2
                f.BeginInvoke(New MethodInvoker(Sub() accion(f)))
            Else
                Dim textos = f.Controls.Cast(Of Control).Where(Function(c) TypeOf c Is Label).Select(Function(c) c.Text)
                Inesperados.Add(f.GetType().Name & ": " & String.Join(" | ", textos))
                f.DialogResult = DialogResult.Cancel
            End If
            Return
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        reloj.Dispose()
    End Sub

End Class

Friend Module Entorno

    ''' <summary>Empties the program's data and cover folders, so each test starts from no collection.</summary>
    Sub BorrarDatos()
        If Directory.Exists(Sistema.d_datos) Then Directory.Delete(Sistema.d_datos, True)
        If Directory.Exists(Sistema.d_caratulas) Then Directory.Delete(Sistema.d_caratulas, True)
        Sistema.crearDirs()
    End Sub

    ''' <summary>Writes a red PNG at path (backslashes allowed) and returns the path.</summary>
    Function Imagen(ByVal ruta As String) As String
        Directory.CreateDirectory(Path.GetDirectoryName(ruta.Replace("\", "/")))
        Using b As New Drawing.Bitmap(4, 4), g As Drawing.Graphics = Drawing.Graphics.FromImage(b)
            g.Clear(Drawing.Color.Red)
            b.Save(ruta.Replace("\", "/"), Drawing.Imaging.ImageFormat.Png)
        End Using
        Return ruta
    End Function

    ''' <summary>What the script made by Juego logged, once it has written (5 s at most).</summary>
    Function Registro(ByVal log As String) As String
        Dim fin As Date = Now.AddSeconds(5)
        Do While File.ReadAllText(log) = "" AndAlso Now < fin
            Threading.Thread.Sleep(50)
        Loop
        Return File.ReadAllText(log).Trim()
    End Function

    ''' <summary>A left click on control at (x, y), as the user's click reaches its handlers.</summary>
    Sub Clic(ByVal control As Control, ByVal x As Integer, ByVal y As Integer)
        Dim e As New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)
        GetType(Control).GetMethod("OnMouseClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {e})
    End Sub

    ''' <summary>A shell script standing for a game: it logs its arguments to log.</summary>
    Function Juego(ByVal ruta As String, ByVal log As String) As String
        Directory.CreateDirectory(Path.GetDirectoryName(ruta))
        File.WriteAllText(ruta, "#!/bin/sh" & vbLf & "echo ""[$@]"" >> " & log & vbLf)
        Process.Start("chmod", "+x " & ruta).WaitForExit()
        Return ruta
    End Function

End Module
