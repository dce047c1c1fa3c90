' Shows a borderless, draggable dialog that downloads one URL to a local file on a
' BackgroundWorker, reporting size, speed and percentage as it goes. The constructor only stores
' the paths and the cancel-button state; Load translates the labels and starts the worker. The
' worker reads the response in 4096-byte blocks and marshals every label update and the final
' completion call to the UI thread through Invoke. Cancellation, whether from the button or a read
' or write error, deletes the partial file and ends with DialogResult Cancel; a complete read ends
' with OK.
Imports System.Net
Imports System.IO
Imports System.Runtime.InteropServices


Public Class myDownloadDialog

#Region " VARIABLES GLOBALES "
    ''' <summary>
    ''' Set while the mouse button is down; the grab offset is captured on the first move after
    ''' that, not on MouseDown.
    ''' </summary>
    Dim Moviendose As Boolean = False
    Dim PrimerMov As Boolean = False


    Private posicionInicialCursorX = 0
    Private posicionInicialCursorY = 0


    Dim FORIGEN As String = ""
    Dim FDESTINO As String = ""
#End Region

#Region " CLASE: VENTANA "
    Private Sub arrastre_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles titulo.MouseDown, MyBase.MouseDown
        Moviendose = True
    End Sub

    Private Sub arrastre_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles titulo.MouseUp, MyBase.MouseUp
        Moviendose = False
        PrimerMov = False
    End Sub

    Private Sub arrastre_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles titulo.MouseMove, MyBase.MouseMove
        MoveForm(e)
    End Sub

    Sub MoveForm(ByVal e As System.Windows.Forms.MouseEventArgs)
        Try
            If Moviendose Then
                If PrimerMov = False Then
                    PrimerMov = True
                    posicionInicialCursorX = e.X
                    posicionInicialCursorY = e.Y
                End If
                ' The offset stays fixed during a drag, so the form moves by how far the cursor
                ' drifts: grabbed at (10,5), a move event at (14,7) shifts the form by (4,2) and
                ' puts the grab point back under the cursor.
                Location = New Point((e.X + Location.X) - posicionInicialCursorX, (e.Y + Location.Y) - posicionInicialCursorY)
            End If
        Catch exp As Exception
        End Try
    End Sub
#End Region

#Region " CLASE: PRINCIPAL "
    Private Sub myDownloadDialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cargarIdioma()
        ' The download starts once the window has its handle, so the worker's Invoke calls can reach it.
        BGW.RunWorkerAsync()
    End Sub
#End Region

#Region " CLASE: IDIOMA "
    ''' <summary>
    ''' Translates whatever the labels hold at that moment, which after the constructor are the
    ''' texts set by resetVars; texts written later by the worker are not passed through traducir.
    ''' </summary>
    Public Sub cargarIdioma()
        titulo.Text = idioma.traducir(Me.titulo.Text, False)
        lSIZE.Text = idioma.traducir(Me.lSIZE.Text, False)
        lSPEED.Text = idioma.traducir(Me.lSPEED.Text, False)
        lTOTAL.Text = idioma.traducir(Me.lTOTAL.Text, False)
        btnCancel.Text = idioma.traducir(Me.btnCancel.Text, False)
    End Sub
#End Region

    ''' <summary>
    ''' With VISIBLE False the dialog still loads and downloads, but it is fully transparent and
    ''' absent from the taskbar.
    ''' </summary>
    Public Sub New(ByVal ORIGEN As String, ByVal DESTINO As String, ByVal OVERWRITE As Boolean, ByVal CANCELABLE As Boolean, Optional ByVal VISIBLE As Boolean = True)
        InitializeComponent()
        resetVars()
        descargarArchivo(ORIGEN, DESTINO, OVERWRITE, CANCELABLE)
        If VISIBLE Then
            Me.Opacity = 1
            Me.ShowInTaskbar = True
        Else
            Me.Opacity = 0
            Me.ShowInTaskbar = False
        End If
    End Sub

    ''' <summary>
    ''' These delegates let the worker thread run the label updates on the UI thread via Invoke.
    ''' </summary>
    Delegate Sub DownloadCompleteSafe(ByVal cancelled As Boolean)
    Public Sub DownloadComplete(ByVal cancelled As Boolean)
        btnCancel.Enabled = False
        If cancelled Then
            lTOTAL.Text = "Operación cancelada."
        Else
            lTOTAL.Text = "Operación terminada."
        End If
        resetVars()
    End Sub

    Private Sub resetVars()
        progreso.Value = 0
        lSIZE.Text = "Tamaño del archivo: 0 KB"
        lSPEED.Text = "Velocidad de descarga: 0 KB/s"
        lTOTAL.Text = "Operación no iniciada."
    End Sub

    Delegate Sub actualizarLabelsSafe(ByVal length As Long, ByVal position As Integer, ByVal percent As Integer, ByVal speed As Double)
    ''' <summary>
    ''' A speed of -1 is the sentinel for "not measured yet", which holds until five blocks have
    ''' been timed.
    ''' </summary>
    Public Sub actualizarLabels(ByVal length As Long, ByVal position As Integer, ByVal percent As Integer, ByVal speed As Double)
        lSIZE.Text = "Tamaño del archivo: " & Math.Round(length / 1024, 2) & " KB"
        lTOTAL.Text = "Progreso total: " & Math.Round((position) / 1024, 2) & " KB de " & Math.Round(length / 1024, 2) & "KB (" & progreso.Value & "%)"
        If speed = -1 Then
            lSPEED.Text = "Velocidad de descarga: Calculando.."
        Else
            lSPEED.Text = "Velocidad de descarga: " & Math.Round((speed / 1024), 2) & " KB/s"
        End If
        progreso.Value = percent
    End Sub

    Public Sub descargarArchivo(ByVal ORIGEN As String, ByVal DESTINO As String, ByVal OVERWRITE As Boolean, ByVal CANCELABLE As Boolean)
        Try
            FORIGEN = ORIGEN
            FDESTINO = DESTINO
            btnCancel.Enabled = CANCELABLE
        Catch ex As Exception
            Sistema.MostrarExcepcion(ex.Message)
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
        End Try
    End Sub

    Public Sub cancelar()
        BGW.CancelAsync()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        cancelar()
    End Sub

    ''' <summary>
    ''' Runs on the worker thread, and each Invoke blocks it until the UI thread has applied the
    ''' update.
    ''' </summary>
    Private Sub BGW_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BGW.DoWork
        Try
            Dim response As System.Net.HttpWebResponse
            Dim sSaveFile As FileStream = Nothing

            Try
                Dim webreq As System.Net.HttpWebRequest

                ' WebRequest.Create returns an HttpWebRequest for http and https addresses, and
                ' the assignment relies on implicit narrowing.
                webreq = System.Net.WebRequest.Create(FORIGEN)
                webreq.Proxy.Credentials = System.Net.CredentialCache.DefaultNetworkCredentials
                webreq.Credentials = System.Net.CredentialCache.DefaultNetworkCredentials
                response = webreq.GetResponse

            Catch ex As Exception
                Sistema.MostrarExcepcion(ex.Message)
                Dim DownloadCompleteInstance As New DownloadCompleteSafe(AddressOf DownloadComplete)
                ' A failed request is reported as a cancellation and exits before any destination
                ' file is created.
                Me.Invoke(DownloadCompleteInstance, New Object() {True})
                Me.DialogResult = Windows.Forms.DialogResult.Cancel
                Exit Sub
            End Try

            Try
                Dim iNewSize As Integer, iLength As Long
                iLength = response.ContentLength()

                Dim actualizarLabelInstance As New actualizarLabelsSafe(AddressOf actualizarLabels)
                ' The first update shows the file size with zero progress before any bytes arrive.
                Me.Invoke(actualizarLabelInstance, New Object() {iLength, 0, 0, 0})

                sSaveFile = New FileStream(FDESTINO, FileMode.Create)

                Dim watch As New Stopwatch
                Dim speed As Double = -1
                Dim KBWaited As Integer = 0

                Do While Not BGW.CancellationPending = True
                    ' The stopwatch resumes each pass and stops after the write, so its time
                    ' accumulates across five passes until it is reset.
                    watch.Start()

                    Dim iByteSize As Integer
                    Dim byteBuffer(4095) As Byte

                    iByteSize = response.GetResponseStream.Read(byteBuffer, 0, 4096)

                    iNewSize = iNewSize + iByteSize
                    ' The percentage is taken against ContentLength; for example, 8192 of 16384
                    ' bytes gives 819200 / 16384 = 50. When the length is unknown (zero or
                    ' negative), it stays at 0.
                    Dim percent As Short = If(iLength > 0, CShort((CLng(iNewSize) * 100) / iLength), CShort(0))

                    Me.Invoke(actualizarLabelInstance, New Object() {iLength, iNewSize, percent, speed})

                    ' A zero-byte read marks the end of the stream, and the update just above has
                    ' already reported the final total.
                    If iByteSize = 0 Then Exit Do
                    sSaveFile.Write(byteBuffer, 0, iByteSize)

                    watch.Stop()

                    KBWaited += 1
                    If KBWaited >= 5 Then
                        ' Each of the five passes is counted as 4096 bytes; five passes taking 0.5
                        ' s give 20480 / 0.5 = 40960 B/s, which is shown as 40 KB/s.
                        speed = 4096 * 5 / (watch.ElapsedMilliseconds / 1000)
                        watch.Reset()
                        KBWaited = 0
                    End If

                Loop

                response.GetResponseStream.Close()
                sSaveFile.Close()

            Catch ex As Exception
                ' A read or write error closes both streams and requests cancellation, so the
                ' check below deletes the partial file and reports it as cancelled.
                If sSaveFile IsNot Nothing Then sSaveFile.Close()
                response.Close()
                cancelar()
            End Try

            ' CancellationPending is set by the button and by the error path above alike, and both
            ' remove the destination file.
            If BGW.CancellationPending Then
                System.IO.File.Delete(FDESTINO)
                Dim DownloadCompleteInstance As New DownloadCompleteSafe(AddressOf DownloadComplete)
                Me.Invoke(DownloadCompleteInstance, New Object() {True})
                Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Else
                Dim DownloadCompleteInstance2 As New DownloadCompleteSafe(AddressOf DownloadComplete)
                Me.Invoke(DownloadCompleteInstance2, New Object() {False})
                Me.DialogResult = Windows.Forms.DialogResult.OK
            End If

        Catch ex As Exception
            ' Any remaining failure, for example while deleting the file, only sets Cancel,
            ' without updating the labels.
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
        End Try
    End Sub

End Class
