Imports System.Runtime.InteropServices
Imports System.IO
Imports System.Reflection

''' <summary>
''' Holds the program's shared state and helper routines. The state covers folder and file paths
''' built from the executable's folder, flags that dialogs set for one another, and skin and
''' low-power settings; the helpers cover dialogs, shortcuts, backups, memory trimming and update
''' checks. Data under the data folder lives in small text files: catalogs with four "·"-separated
''' fields, key=value parameters, play times and recent items are plain, while genres, cover
''' requests and launch options go through AES.CicloEncriptar with a fixed key. Each reader falls
''' back to a default when its file is missing or unreadable. Many routines call crearDirs first,
''' which creates the local folders and then loads the server communication assembly to create its
''' own. Style lookup, folder switching and the licence limit also use assemblies loaded with
''' Assembly.LoadFrom, whose members are called late-bound on Object, so their signatures are
''' checked only at run time.
''' </summary>
Public Class Sistema

    'LIBERAR MEMORIA USADA POR EL PROGRAMA
    <System.Runtime.InteropServices.DllImport("kernel32.dll", CharSet:=CharSet.Auto, SetLastError:=True)> Private Shared Function SetProcessWorkingSetSize(ByVal procHandle As IntPtr, ByVal min As Integer, ByVal max As Integer) As Boolean
    End Function

    'DATOS GLOBALES -------------------------------------------------------------------------------
    Public Const s_freegames As String = "http://www.fennovo.example/programas/prometeo/freeGames.ini"
    ''' <summary>
    ''' Private purchase page, opened only through ComprarLicencia and only when the network is
    ''' reported available.
    ''' </summary>
    Private Const webCompraLicencia As String = "http://www.lanrofen.example/ComprarLicencia/Prometeo/GetLicencia.html"
    Public Const s_precios As String = "http://www.lanrofen.example/ComprarLicencia/Prometeo/prometeo_tarifas.jpg"
    ''' <summary>
    ''' Compared against the text downloaded in buscarActualizaciones to decide whether a newer
    ''' version exists.
    ''' </summary>
    Public Const VERSION_ACTUAL As Decimal = 1.2D
    Public Shared webPrograma As String = "http://www.lanrofen.example/"
    ''' <summary>
    ''' Used as the shortcut name in every ShellLinks call, so renaming the assembly changes which
    ''' shortcuts are found and updated.
    ''' </summary>
    Public Shared ID_PROGRAMA As String = My.Application.Info.AssemblyName
    ''' <summary>
    ''' Shared fields are initialised in declaration order, so every path below that concatenates
    ''' d_programa or d_datos must stay declared after them, or it would be built from an empty
    ''' string.
    ''' </summary>
    Public Shared d_programa As String = My.Application.Info.DirectoryPath & "\"
    ''' <summary>
    ''' Cover images live in one subfolder per catalog here; catalog lines store them as
    ''' "subfolder\name" without the extension, and MakeBackup rebuilds the full path by adding
    ''' ".png".
    ''' </summary>
    Public Shared d_caratulas As String = d_programa & "images\"
    Public Shared d_temporal As String = d_programa & "temporal\"
    ''' <summary>
    ''' This field and d_posibles start empty and are passed, together with ESTILO, to the server
    ''' communication assembly in cambiarDirs.
    ''' </summary>
    Public Shared d_imagenes As String = ""
    Public Shared d_posibles As String = ""
    Public Shared d_datos As String = d_programa & "data\"
    Public Shared d_licencias As String = d_programa & "licencias\"
    Public Shared d_lanzadores As String = d_programa & "launchers\"
    Public Shared d_galerias As String = d_programa & "galleries\"
    ''' <summary>
    ''' MakeBackup creates one subfolder here per backup, either "backup_diario" or a date-and-time
    ''' stamp.
    ''' </summary>
    Public Shared d_backups As String = d_programa & "backups\"
    Public Shared d_export As String = d_programa & "export\"
    ''' <summary>
    ''' Each line holds name·path·image·genre, the format that actualizarFICHA writes and MakeBackup
    ''' reads to find referenced covers.
    ''' </summary>
    Public Shared f_juegos As String = d_datos + "games.ini"
    ''' <summary>
    ''' Same four-field "·" format as the games catalog; MakeBackup reads both files to decide which
    ''' covers to copy.
    ''' </summary>
    Public Shared f_programas As String = d_datos + "programs.ini"
    ''' <summary>
    ''' Stores the genre list encrypted, one uppercase genre per line joined with line feeds.
    ''' </summary>
    Public Shared f_generos As String = d_datos + "genres.ini"
    ''' <summary>
    ''' Encrypted list of requested cover titles, one lowercased title per line.
    ''' </summary>
    Public Shared f_solicitudes As String = d_datos + "requests.ini"
    ''' <summary>
    ''' Plain "name=number" lines keyed by the lowercased file name without extension, read by the
    ''' two GET_TIEMPO_DE_JUEGO functions.
    ''' </summary>
    Public Shared f_timecontrol As String = d_datos + "timecontrol.ini"
    ''' <summary>
    ''' Encrypted "element=option" lines, all lowercased, read and written by the launch-option
    ''' routines.
    ''' </summary>
    Public Shared f_opcsLanzamiento As String = d_datos + "launchOpcs.ini"
    ''' <summary>
    ''' Plain list of recent items, newest first, trimmed to a maximum length by
    ''' addJuegoProgramaReciente.
    ''' </summary>
    Public Shared f_ultimosElems As String = d_datos + "execontrol.ini"
    ''' <summary>
    ''' Plain "name=value" lines; a value may itself contain "=", because readers split only on the
    ''' first one.
    ''' </summary>
    Public Shared f_parameters As String = d_datos + "parameters.ini"
    ''' <summary>
    ''' Catalog file that actualizarFICHA reads and rewrites; callers must set it before updating an
    ''' entry.
    ''' </summary>
    Public Shared fileDATOS As String = ""
    Public Shared f_steam As String = ""
    Public Shared f_servidor As String = ""
    Public Shared s_servidor As String = ""
    ''' <summary>
    ''' Set by evaluarEstiloImagen and passed on to the server communication assembly by
    ''' cambiarDirs.
    ''' </summary>
    Public Shared ESTILO As String = ""
    Public Shared SERVER_USER As String = ""
    Public Shared SERVER_PASS As String = ""
    'DLL PHOENIXPRLICENSER.DLL
#Region "DLLs"
    ''' <summary>
    ''' Licensing assembly loaded in maximoAlcanzado; Activacion.renovarLicencia is asked to restore
    ''' it when it is missing.
    ''' </summary>
    Public Shared f_scripts As String = d_programa & "PhoenixPrLicenser.dll"
    ''' <summary>
    ''' Each local assembly path in this region has a matching remote location holding the same file
    ''' name.
    ''' </summary>
    Public Shared s_scripts As String = "http://www.fennovo.example/programas/prometeo/PhoenixPrLicenser.dll"
    'DLL PHOENIXSERVERCOMM.DLL
    Public Shared f_serverComm As String = d_programa & "PhoenixServerComm.dll"
    ''' <summary>
    ''' Remote location of the server communication assembly used by getEstilo, crearDirs and
    ''' cambiarDirs.
    ''' </summary>
    Public Shared s_serverComm As String = "http://www.fennovo.example/programas/prometeo/PhoenixServerComm.dll"
    'DLL PHOENIXGRAPHICS.DLL
    Public Shared f_graphics As String = d_programa & "PhoenixGraphics.dll"
    ''' <summary>
    ''' Remote location of the graphics assembly.
    ''' </summary>
    Public Shared s_graphics As String = "http://www.fennovo.example/programas/prometeo/PhoenixGraphics.dll"
    'DLL PHOENIXSHORTCUTS.DLL
    Public Shared f_shortcuts As String = d_programa & "Interop.IWshRuntimeLibrary.dll"
    ''' <summary>
    ''' Remote location of the shell interop assembly whose local presence shortcuts_Verificar
    ''' checks before reading shortcuts.
    ''' </summary>
    Public Shared s_shortcuts As String = "http://www.fennovo.example/programas/prometeo/Interop.IWshRuntimeLibrary.dll"
    'OTROS FICHEROS NECESARIOS
#End Region
    ''' <summary>
    ''' Configuration file path, built in the data folder like the other data files.
    ''' </summary>
    Public Shared f_cfg As String = d_datos & "config.ini"
    ''' <summary>
    ''' Starts at zero; other code may change it at run time.
    ''' </summary>
    Public Shared OPACIDAD_MINIMA As Decimal = 0.0
    'SOLICITUDES ENTRE DIALOG FORMS
    Public Shared SOLICITUD_FICHA As String = ""
    ''' <summary>
    ''' Request values exchanged between dialogs start empty or False, so a reader can tell when
    ''' nothing has been requested yet.
    ''' </summary>
    Public Shared SOLICITUD_ELEMS_X_GENERO As String = ""
    Public Shared SOLICITUD_MARQUESINA As String = ""
    Public Shared SOLICITUD_CONFIGURAR As String = ""
    ''' <summary>
    ''' Closing and statistics requests are plain flags that a caller can test once the dialog that
    ''' sets them has returned.
    ''' </summary>
    Public Shared SOLICITUD_CERRAR_PROGRAMA As Boolean = False
    Public Shared SOLICITUD_VER_ESTADISTICAS As Boolean = False
    ''' <summary>
    ''' Unlike the request flags around it, this one starts True.
    ''' </summary>
    Public Shared solicitudMarquesinaActivada As Boolean = True
    Public Shared SOLICITUD_REINICIAR_CONT_AUTO_HIDE As Boolean = False
    ''' <summary>
    ''' Three-state cache for modoDesarrollador: "" means undecided, and "true" or "false" is the
    ''' settled answer that later calls return without asking again.
    ''' </summary>
    Public Shared MODO_DEVELOPER As String = ""
    'OTROS
    Public Shared COLOR_FONDO_IMAGEN As Color = Color.FromArgb(255, 44, 44, 44)
    ''' <summary>
    ''' Shared size value, 256 by default, readable by any form.
    ''' </summary>
    Public Shared TAMAÑO_GLOBAL As Integer = 256
    ''' <summary>
    ''' Private; read and written only through setBajoConsumo and getBajoConsumo.
    ''' </summary>
    Private Shared BAJO_CONSUMO_ACTIVADO As Boolean = False
    ''' <summary>
    ''' After setSKIN it holds only "dark" or "light"; getSKIN returns it lowercased.
    ''' </summary>
    Private Shared SKIN_SELECCIONADA As String = "dark"

    'SHORTCUTS EN DISCO DURO-----------------------------------------------------------------------------------
    Public Shared INICIO_WINDOWS As Boolean = False
    ''' <summary>
    ''' Raised while shortcuts_Verificar reads the existing shortcuts, so the three shortcut update
    ''' routines return at once if they are called in the meantime.
    ''' </summary>
    Public Shared shortcuts_pausarVerificacion As Boolean = False


    'MODIFCACION DEL COMPORTAMIENTO DEL PROGRAMA--------------------------------------------------------------

    Public Shared CIBER_ADM_PASS As String = ""

    'FUNCIONES-=====================================================================================================

    'PARA CAMBIAR EL ASPECTO VISUAL DEL PROGRAMA --------------------------------------------------------------

    Public Shared Function getSKIN() As String
        ' Returned lowercased, so callers can compare against "dark" or "light" without regard to
        ' case.
        Return SKIN_SELECCIONADA.ToLower
    End Function
    Public Shared Sub setSKIN(ByVal type As String)
        ' Any value other than "dark" (in any case) selects "light"; for example "DARK" gives dark
        ' and "blue" gives light.
        If type.ToLower = "dark" Then
            SKIN_SELECCIONADA = "dark"
        Else
            SKIN_SELECCIONADA = "light"
        End If
    End Sub

    ''' <summary>
    ''' Looks the style up through getEstilo and keeps it in ESTILO for the next cambiarDirs.
    ''' </summary>
    Public Shared Sub evaluarEstiloImagen(ByVal i As String)
        ESTILO = getEstilo(i)
    End Sub

    '------------------------------------------------------------------------------------------------------------------------------------------
    Public Shared Sub setBajoConsumo(ByVal estado As Boolean)
        BAJO_CONSUMO_ACTIVADO = estado
    End Sub
    ''' <summary>
    ''' Returns the low-power flag last stored by setBajoConsumo, False until then.
    ''' </summary>
    Public Shared Function getBajoConsumo() As Boolean
        Return BAJO_CONSUMO_ACTIVADO
    End Function

    ''' <summary>
    ''' Makes sure the server communication assembly is on disk, re-fetching it through
    ''' Activacion.renovarServerCom; if that fails, the user sees an error and the process ends, so
    ''' no style is ever returned in that case.
    ''' </summary>
    Public Shared Function getEstilo(ByVal estilo As String) As String
        If Not My.Computer.FileSystem.FileExists(f_serverComm) Then
            If Not Activacion.renovarServerCom() Then
                mybox(Msg.err, idioma.traducir("ERROR", False), idioma.traducir("Falta uno de los archivos de ejecución del programa.", False) & vbCr & vbCr & idioma.traducir("Descarga el programa de nuevo para continuar.", False))
                ' cerrarPrograma runs End, which stops the process here, so execution does not
                ' continue past this call.
                cerrarPrograma()
                Return False
            End If
        End If
        ' A new ServerAccess instance is created on every call; getEstilo is resolved late-bound,
        ' so a missing or renamed member surfaces only as a run-time exception that this method
        ' does not catch.
        Dim dllPrComm As Assembly = System.Reflection.Assembly.LoadFrom(f_serverComm)
        Dim prclass As Object = dllPrComm.CreateInstance("PhoenixServerComm.ServerAccess")
        estilo = prclass.getEstilo(estilo)
        Return estilo
    End Function
    ''' <summary>
    ''' Returns the launcher executable path found under Program Files, or "" when neither candidate
    ''' exists or the lookup throws.
    ''' </summary>
    Public Shared Function getSteamDefFile() As String
        Dim f As String = ""
        Try
            Dim p1 As String = Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles) & "\Steam\Steam.exe"
            ' The second candidate appends " (x86)" to the Program Files folder name, giving for
            ' example "C:\Program Files (x86)\Steam\Steam.exe"; the first candidate is preferred
            ' when both exist.
            Dim p2 As String = Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles) & " (x86)" & "\Steam\Steam.exe"

            If My.Computer.FileSystem.FileExists(p1) Then
                f = p1
            ElseIf My.Computer.FileSystem.FileExists(p2) Then
                f = p2
            End If

        Catch ex As Exception
            ' The exception is shown only in developer mode; f keeps "" so the caller still gets
            ' an empty result.
            Sistema.MostrarExcepcion(ex.Message)
        End Try
        Return f
    End Function
    ''' <summary>
    ''' Title-cases a string: every character is lowercased, then the first character and each
    ''' character after a space is uppercased, so "super MARIO bros" becomes "Super Mario Bros".
    ''' </summary>
    Public Shared Function normalizar(ByVal str As String) As String
        Dim res As String = ""
        ' Inputs shorter than four characters return "" rather than the input, so "ab" gives an
        ' empty result.
        If str.Length < 4 Then
            Return res
        End If
        Try
            Dim i As Integer = 0
            Dim sigMayusc As Boolean = False
            Dim c As String = ""
            Do While i < str.Length
                c = str(i).ToString.ToLower
                ' The first character always starts a word, whatever its value.
                If i = 0 Then sigMayusc = True
                ' The pending uppercase flag is consumed by the next character even if that
                ' character is a space, so in "a  b" the second space takes it and "b" stays
                ' lowercase.
                If sigMayusc Then
                    c = c.ToUpper
                    sigMayusc = False
                ElseIf c = " " Then
                    sigMayusc = True
                End If
                If res = "" Then
                    res = c
                Else
                    res += c
                End If
                i += 1
            Loop
            Return res
        Catch ex As Exception
            ' On any failure inside the loop the original string is returned unchanged.
            Return str
        End Try
    End Function
    ''' <summary>
    ''' End terminates the process immediately: form closing events and Finally blocks do not run,
    ''' so nothing pending is saved.
    ''' </summary>
    Public Shared Sub cerrarPrograma()
        End
    End Sub
    ''' <summary>
    ''' Shows the licence dialog in view-only form, with cancel and the confirmation box hidden and
    ''' OK enabled.
    ''' </summary>
    Public Shared Sub verLicencia()
        Dim l As New licencia
        l.btnCan.Visible = False
        l.btnOk.Enabled = True
        l.confirmacion.Visible = False
        l.ShowDialog()
    End Sub
    ''' <summary>
    ''' True only when the genre editor closes with OK; any other result counts as cancelled.
    ''' </summary>
    Public Shared Function mostrarEditorGeneros() As Boolean
        Dim emostrado As New editorGeneros
        If emostrado.ShowDialog = Windows.Forms.DialogResult.OK Then
            Return True
        Else
            Return False
        End If
    End Function
    Public Shared Sub verSoporte()
        Dim s As New soporte
        s.ShowDialog()
    End Sub
    ''' <summary>
    ''' CreateDirectory does nothing for a folder that already exists, which is why so many routines
    ''' can call this before each file access.
    ''' </summary>
    Public Shared Sub crearDirs()
        Try
            My.Computer.FileSystem.CreateDirectory(d_datos)
            My.Computer.FileSystem.CreateDirectory(d_lanzadores)
            My.Computer.FileSystem.CreateDirectory(d_licencias)
            My.Computer.FileSystem.CreateDirectory(d_galerias)
            My.Computer.FileSystem.CreateDirectory(d_backups)
            My.Computer.FileSystem.CreateDirectory(d_export)
            My.Computer.FileSystem.CreateDirectory(d_temporal)
            My.Computer.FileSystem.CreateDirectory(d_caratulas)
            ' The server communication assembly then creates its own folders; if it cannot be
            ' loaded, the local folders above already exist and the error is shown only in
            ' developer mode.
            Dim dllPrComm As Assembly = System.Reflection.Assembly.LoadFrom(f_serverComm)
            Dim prclass As Object = dllPrComm.CreateInstance("PhoenixServerComm.ServerAccess")
            prclass.crearDirs()
        Catch ex As Exception
            MostrarExcepcion(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Passes the current style and the two image folders to the server communication assembly,
    ''' then runs crearDirs whether or not that call succeeded, so the folders are recreated for the
    ''' new layout.
    ''' </summary>
    Public Shared Sub cambiarDirs()
        Try
            Dim dllPrComm As Assembly = System.Reflection.Assembly.LoadFrom(f_serverComm)
            Dim prclass As Object = dllPrComm.CreateInstance("PhoenixServerComm.ServerAccess")
            prclass.cambiarDirs(ESTILO, d_imagenes, d_posibles)
        Catch ex As Exception
            MostrarExcepcion(ex.Message)
        End Try
        crearDirs()
    End Sub
    Public Shared Sub VerCodigoPreactivacion()
        Dim cod As New codigoPreActivacion
        cod.ShowDialog()
    End Sub
    Public Shared Sub ComprarLicencia()
        ' The purchase page is opened only when a network connection is reported; otherwise an
        ' error box is shown.
        If My.Computer.Network.IsAvailable Then
            abrirRuta(webCompraLicencia)
        Else
            mybox(Msg.err, idioma.traducir("NO CONECTADO", False), idioma.traducir("Imposible acceder al servidor, no hay acceso a la red.", False))
        End If
    End Sub
    'ABRE UNA DIRECCIÓN, CARPETA O ARCHIVO CON EL PROGRAMA DEL SISTEMA (xdg-open EN UNIX)
    Public Shared Sub abrirRuta(ByVal ruta As String)
        ' On Unix, local paths get their backslashes turned into slashes and are quoted for
        ' xdg-open; arguments containing "://" are treated as web addresses and left as they are,
        ' so "images\a.png" becomes "images/a.png".
        If Environment.OSVersion.Platform = PlatformID.Unix Then
            If Not ruta.Contains("://") Then ruta = ruta.Replace("\", "/")
            Process.Start("xdg-open", """" & ruta & """")
        Else
            ' On other platforms the path or address goes straight to Process.Start, which opens
            ' it with the associated program.
            Process.Start(ruta)
        End If
    End Sub
    Public Shared Function conectado() As Boolean
        Return My.Computer.Network.IsAvailable
    End Function
    ''' <summary>
    ''' Shows myMsgBox modally and returns True only when it closes with OK, so Yes/No prompts built
    ''' on it treat OK as agreement.
    ''' </summary>
    Public Shared Function mybox(ByVal tipo As Integer, ByVal tit As String, ByVal men As String) As Boolean
        Dim dialogo As New myMsgBox(tipo, tit, men)
        If dialogo.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Return True
        Else
            Return False
        End If
    End Function
    Public Shared Sub criticalError()
        mybox(Msg.err, idioma.traducir("ERROR", False), _
              idioma.traducir("Se ha producido un error al realizar la operación.", False))
    End Sub
    ''' <summary>
    ''' Outside developer mode the message is discarded; the first call may open the developer
    ''' password prompt when the program was started with -devmode.
    ''' </summary>
    Public Shared Sub MostrarExcepcion(ByVal infoError As String)
        If modoDesarrollador() Then MsgBox(infoError, MsgBoxStyle.Critical, "Lumen Studio - Developer Error")
    End Sub
    ''' <summary>
    ''' Decides once per run whether developer mode is on and caches the answer in MODO_DEVELOPER:
    ''' without a -devmode argument it settles on false, and with one it asks for the password until
    ''' it is right or the dialog is cancelled.
    ''' </summary>
    Public Shared Function modoDesarrollador() As Boolean
        Try
            ' A settled "true" or "false" returns at once, so the password prompt is shown at most
            ' once after it succeeds or is cancelled.
            If MODO_DEVELOPER.ToLower = "true" Then Return True
            If MODO_DEVELOPER.ToLower = "false" Then Return False
            For Each arg As String In My.Application.CommandLineArgs
                ' The argument is matched case-insensitively, so "-DevMode" also triggers the
                ' prompt.
                If arg.ToLower = "-devmode" Then
                    Dim pb As New passBox(idioma.traducir("Modo Desarrollador", False), idioma.traducir("Introduce la contraseña de acceso:", False))
                    Do
                        ' Cancelling the password dialog settles developer mode as off for the
                        ' rest of the run.
                        If pb.ShowDialog() <> Windows.Forms.DialogResult.OK Then
                            MODO_DEVELOPER = "false"
                            Exit Do
                        End If
                        ' The entered text is transformed with itself as the key and compared with
                        ' a fixed stored result, so only the transformed form appears in the code.
                        If AES.CicloEncriptar(pb.pass.Text, pb.pass.Text, 1) = "A3sVc2PqadPaR9h/BWlMpw==" Then
                            MODO_DEVELOPER = "true"
                            Exit Do
                        Else
                            mybox(Msg.err, idioma.traducir("ERROR", False), idioma.traducir("La contraseña introducida es incorrecta.", False))
                            ' The same dialog is reused for the next attempt, with its field
                            ' cleared after a wrong password.
                            pb.pass.Text = ""
                        End If
                    Loop
                    ' Jumps past the fallback below so that the answer just decided is not
                    ' overwritten with "false".
                    GoTo fin
                End If
            Next
            ' Reached only when no argument was -devmode.
            MODO_DEVELOPER = "false"
fin:
        Catch ex As Exception

        End Try
        If MODO_DEVELOPER = "true" Then Return True
        Return False
    End Function
    ''' <summary>
    ''' True once the panel holds five or more controls; with four it returns False and with five it
    ''' returns True.
    ''' </summary>
    Public Shared Function maximoAlcanzado(ByVal p As Panel) As Boolean
        If Not p.Controls.Count < 5 Then
            Return True
        Else
            Return False
        End If
    End Function
    '
    'Funciones para calcular cuántos juegos no registrados puede ejecutar el usuario
    '
    Public Shared Function maximoAlcanzado(ByVal p As parrilla) As Boolean
        'Comprobamos si existe la dll necesaria para verificar la compra
        If Not My.Computer.FileSystem.FileExists(f_scripts) Then
            ' Without the licensing assembly, and when renewal fails, the limit counts as reached,
            ' so unregistered use is blocked.
            If Not Activacion.renovarLicencia() Then
                Return True
            End If
        End If
        Try
            ' The licensing assembly decides the limit from the number of controls in the grid;
            ' its String result is converted implicitly to the Boolean return, so it must read as
            ' "True" or "False".
            Dim dllActivate As Assembly = System.Reflection.Assembly.LoadFrom(f_scripts)
            Dim prclass As Object = dllActivate.CreateInstance("PhoenixPrLicenser.Activacion")
            Dim res As String = prclass.alcanzadoMaximo(p.Controls.Count)
            Return res
        Catch ex As Exception
            Return idioma.traducir("No se encuentra la libreria de registro en el directorio del programa.", False) & vbCr & _
                                                                                                vbCr & _
                                                                                                idioma.traducir("Descarga el programa de nuevo para continuar.", False) & vbCr & _
                                                                                                vbCr & _
                                                                                                webPrograma
        End Try
    End Function

    ''' <summary>
    ''' Transforms the string with itself as the key, then forces the result to exactly twelve
    ''' characters: shorter results are left-padded with zeros and longer ones are cut to their
    ''' first twelve.
    ''' </summary>
    Public Shared Function LCK(ByVal str As String) As String
        str = DES.CicloEncriptar(str, str, 1)
        If str.Length = 1 Then
            ' For example a one-character result "7" becomes "000000000007", and a five-character
            ' result "abcde" becomes "0000000abcde".
            str = "00000000000" + str
        ElseIf str.Length = 2 Then
            str = "0000000000" + str
        ElseIf str.Length = 3 Then
            str = "000000000" + str
        ElseIf str.Length = 4 Then
            str = "00000000" + str
        ElseIf str.Length = 5 Then
            str = "0000000" + str
        ElseIf str.Length = 6 Then
            str = "000000" + str
        ElseIf str.Length = 7 Then
            str = "00000" + str
        ElseIf str.Length = 8 Then
            str = "0000" + str
        ElseIf str.Length = 9 Then
            str = "000" + str
        ElseIf str.Length = 10 Then
            str = "00" + str
        ElseIf str.Length = 11 Then
            str = "0" + str
        ElseIf str.Length = 12 Then
            'NADA
        ElseIf str.Length > 12 Then
            ' A twenty-character result keeps only its first twelve characters; an empty result
            ' matches no branch and is returned empty.
            str = str.Substring(0, 12)
        End If
        Return str
    End Function
    'Huella de la contraseña del modo cibercafé: "sal:huella" en hexadecimal en minúsculas (PBKDF2
    'con SHA-256). Sin sal se toma una nueva al azar; con la sal de una huella guardada sirve para
    'comprobar una contraseña contra ella.
    Public Shared Function huellaClave(ByVal clave As String, Optional ByVal sal As String = "") As String
        If sal = "" Then
            ' Sixteen random bytes become a 32-character hexadecimal salt.
            Dim bytesSal(15) As Byte
            Using azar As New Security.Cryptography.RNGCryptoServiceProvider()
                azar.GetBytes(bytesSal)
            End Using
            ' BitConverter writes "0A-1B-..."; removing the dashes and lowercasing gives
            ' "0a1b...", the form stored before the colon.
            sal = BitConverter.ToString(bytesSal).Replace("-", "").ToLower()
        End If
        ' The salt's hexadecimal text, not its raw bytes, is fed to PBKDF2 as UTF-8, so a check
        ' must pass back exactly the stored salt string; 100000 iterations produce 32 bytes, and
        ' the full result is 32 + 1 + 64 = 97 characters.
        Using pbkdf2 As New Security.Cryptography.Rfc2898DeriveBytes(clave, Text.Encoding.UTF8.GetBytes(sal), 100000, Security.Cryptography.HashAlgorithmName.SHA256)
            Return sal & ":" & BitConverter.ToString(pbkdf2.GetBytes(32)).Replace("-", "").ToLower()
        End Using
    End Function
    ''' <summary>
    ''' Rewrites the catalog in fileDATOS: loads its four "·" fields into parallel lists, finds the
    ''' entry by its old path, then replaces it in place, appends it, or deletes it before writing
    ''' every line back.
    ''' </summary>
    Public Shared Sub actualizarFICHA(ByVal NOM As String, ByVal F_OLD As String, ByVal F_NEW As String, ByVal IMG As String, ByVal GEN As String, ByVal BORRAR_FICHA As Boolean)
        Dim NOMBRES As New ArrayList
        Dim FICHEROS As New ArrayList
        Dim IMAGES As New ArrayList
        Dim GENEROS As New ArrayList

        ' Paths keep their case (a case-sensitive file system needs it) and are matched ignoring it.
        If F_NEW = "" Then F_NEW = F_OLD
        '
        'Cargando los datos del fichero correspondiente
        Try
            ' When the file is missing the lists stay empty, so an update writes a file holding
            ' just the new entry.
            Using lector As New IO.StreamReader(fileDATOS, System.Text.Encoding.Default, True)
                Do Until lector.EndOfStream
                    ' Each line must hold at least four "·"-separated fields; extra fields beyond
                    ' the fourth are not kept when the file is rewritten.
                    Dim DATO() As String = lector.ReadLine.Split("·")
                    NOMBRES.Add(DATO(0))
                    FICHEROS.Add(DATO(1))
                    IMAGES.Add(DATO(2))
                    GENEROS.Add(DATO(3))
                Loop
            End Using
        Catch ex As Exception
            MostrarExcepcion(ex.Message)
        End Try

        'Buscando la posición del elemento en la lista
        Dim i As Integer = FICHEROS.Cast(Of String).ToList.FindIndex(Function(f) String.Equals(f, F_OLD, StringComparison.OrdinalIgnoreCase))

        'Eliminando de la lista el juego que queremos borrar 
        'o actualizado sus datos
        If Not BORRAR_FICHA Then
            'Actualizamos los datos del fichero
            IMG = Path.GetFileName(Path.GetDirectoryName(IMG)) & "\" & Path.GetFileNameWithoutExtension(IMG)
            ' The cover path is stored reduced to "folder\name" without extension, so
            ' "C:\prog\images\acc\doom.png" becomes "acc\doom"; when the old path is not found,
            ' the entry is appended at the end.
            If i = -1 Then
                'El juego original no estaba en el fichero asi que 
                'lo añadimos tal cual
                NOMBRES.Add(NOM)
                FICHEROS.Add(F_NEW)
                IMAGES.Add(IMG)
                GENEROS.Add(GEN)
            Else
                ' Removing and reinserting at the same index keeps the entry in its original place
                ' in the file.
                NOMBRES.RemoveAt(i)
                FICHEROS.RemoveAt(i)
                IMAGES.RemoveAt(i)
                GENEROS.RemoveAt(i)
                NOMBRES.Insert(i, NOM)
                FICHEROS.Insert(i, F_NEW)
                IMAGES.Insert(i, IMG)
                GENEROS.Insert(i, GEN)
            End If
        Else
            ' Deleting an entry that is not present leaves the lists unchanged, but the file is
            ' still rewritten below.
            If i = -1 Then
                'El juego no estaba y queremos borrarlo
            Else
                'El juego estaba y queremos borrarlo
                NOMBRES.RemoveAt(i)
                FICHEROS.RemoveAt(i)
                IMAGES.RemoveAt(i)
                GENEROS.RemoveAt(i)
            End If
        End If
        'Guardamos los datos del fichero correspondiente
        'con los datos actualizados
        Try
            Dim i2 As Integer = 0
            ' The file is opened for overwrite with Encoding.Default, the same encoding the reader
            ' falls back to, so the non-ASCII "·" separator reads back correctly.
            Dim escritor As New StreamWriter(fileDATOS, False, System.Text.Encoding.Default)
            Do While i2 < NOMBRES.Count
                Dim NOME_X As String = NOMBRES(i2).ToString
                Dim FILE_X As String = FICHEROS(i2).ToString
                Dim IMAG_X As String = IMAGES(i2).ToString
                Dim GEND_X As String = GENEROS(i2).ToString
                escritor.WriteLine(NOME_X & "·" & FILE_X & "·" & IMAG_X & "·" & GEND_X)
                i2 += 1
            Loop
            escritor.Close()
        Catch ex As Exception
            MostrarExcepcion(ex.Message)
        End Try
    End Sub
    Public Shared Sub cargarListaGeneros(ByRef lista_generos As ComboBox, ByVal ordenarLista As Boolean, ByVal addTODOS As Boolean, ByVal seleccionarPosAlTerminar As Integer)
        lista_generos.Items.Clear()
        'Cargamos los datos del fichero
        Dim editorGeneros As New RichTextBox
        Dim cargarPorDefecto As Boolean = True
        If My.Computer.FileSystem.FileExists(f_generos) Then
            Try
                Dim lector As New IO.StreamReader(f_generos, System.Text.Encoding.Default, True)
                ' The decrypted text goes into a RichTextBox only so that its Lines property can
                ' split it into lines.
                editorGeneros.Text = AES.CicloDesencriptar(lector.ReadToEnd(), "www.lanrofen.com", 1)
                lector.Close()
                If editorGeneros.Text <> "" Then
                    cargarPorDefecto = False
                Else
                    cargarPorDefecto = True
                End If
            Catch ex As Exception
                cargarPorDefecto = True
                MostrarExcepcion(ex.Message)
            End Try
        End If

        ' When the defaults are loaded, editorGeneros is still empty, so the loop below adds
        ' nothing more.
        If cargarPorDefecto Then cargarListaGenerosDef(lista_generos)



        Dim generos As String() = editorGeneros.Lines
        For pos As Integer = 0 To generos.Length - 1 Step +1
            Dim lin As String = generos(pos)
            lin = lin.ToUpper
            If lin <> "" And lin <> idioma.traducir("TODOS", False) And Not lista_generos.Items.Contains(lin) Then
                lista_generos.Items.Add(lin)
            End If
        Next
        If ordenarLista Then
            ' Turning Sorted off and back on makes the control sort again even when it was already
            ' sorted.
            lista_generos.Sorted = False
            lista_generos.Sorted = True
        End If
        If addTODOS Then
            lista_generos.Items.Insert(0, idioma.traducir("TODOS", False))
        End If
        Try
            lista_generos.SelectedIndex = seleccionarPosAlTerminar
        Catch ex As Exception
            lista_generos.SelectedIndex = -1
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as the ComboBox overload, applied to a toolbar combo box.
    ''' </summary>
    Public Shared Sub cargarListaGeneros(ByRef lista_generos As ToolStripComboBox, ByVal ordenarLista As Boolean, ByVal addTODOS As Boolean, ByVal seleccionarPosAlTerminar As Integer)
        lista_generos.Items.Clear()
        'Cargamos los datos del fichero
        Dim editorGeneros As New RichTextBox
        Dim cargarPorDefecto As Boolean = True
        If My.Computer.FileSystem.FileExists(f_generos) Then
            Try
                Dim lector As New IO.StreamReader(f_generos, System.Text.Encoding.Default, True)
                editorGeneros.Text = AES.CicloDesencriptar(lector.ReadToEnd(), "www.lanrofen.com", 1)
                lector.Close()
                If editorGeneros.Text <> "" Then
                    cargarPorDefecto = False
                Else
                    cargarPorDefecto = True
                End If
            Catch ex As Exception
                cargarPorDefecto = True
                MostrarExcepcion(ex.Message)
            End Try
        End If

        If cargarPorDefecto Then cargarListaGenerosDef(lista_generos)



        Dim generos As String() = editorGeneros.Lines
        For pos As Integer = 0 To generos.Length - 1 Step +1
            Dim lin As String = generos(pos)
            lin = lin.ToUpper
            If lin <> "" And lin <> idioma.traducir("TODOS", False) And Not lista_generos.Items.Contains(lin) Then
                lista_generos.Items.Add(lin)
            End If
        Next
        If ordenarLista Then
            lista_generos.Sorted = False
            lista_generos.Sorted = True
        End If
        If addTODOS Then
            lista_generos.Items.Insert(0, idioma.traducir("TODOS", False))
        End If
        Try
            lista_generos.SelectedIndex = seleccionarPosAlTerminar
        Catch ex As Exception
            lista_generos.SelectedIndex = -1
        End Try

    End Sub
    ''' <summary>
    ''' Same steps as the ComboBox overload, applied to a list box such as the one
    ''' guardarListaGeneros later saves.
    ''' </summary>
    Public Shared Sub cargarListaGeneros(ByRef lista_generos As ListBox, ByVal ordenarLista As Boolean, ByVal addTODOS As Boolean, ByVal seleccionarPosAlTerminar As Integer)
        lista_generos.Items.Clear()
        'Cargamos los datos del fichero
        Dim editorGeneros As New RichTextBox
        Dim cargarPorDefecto As Boolean = True
        If My.Computer.FileSystem.FileExists(f_generos) Then
            Try
                Dim lector As New IO.StreamReader(f_generos, System.Text.Encoding.Default, True)
                editorGeneros.Text = AES.CicloDesencriptar(lector.ReadToEnd(), "www.lanrofen.com", 1)
                lector.Close()
                If editorGeneros.Text <> "" Then
                    cargarPorDefecto = False
                Else
                    cargarPorDefecto = True
                End If
            Catch ex As Exception
                cargarPorDefecto = True
                MostrarExcepcion(ex.Message)
            End Try
        End If

        If cargarPorDefecto Then cargarListaGenerosDef(lista_generos)



        Dim generos As String() = editorGeneros.Lines
        For pos As Integer = 0 To generos.Length - 1 Step +1
            Dim lin As String = generos(pos)
            lin = lin.ToUpper
            If lin <> "" And lin <> idioma.traducir("TODOS", False) And Not lista_generos.Items.Contains(lin) Then
                lista_generos.Items.Add(lin)
            End If
        Next
        If ordenarLista Then
            lista_generos.Sorted = False
            lista_generos.Sorted = True
        End If
        If addTODOS Then
            lista_generos.Items.Insert(0, idioma.traducir("TODOS", False))
        End If
        Try
            lista_generos.SelectedIndex = seleccionarPosAlTerminar
        Catch ex As Exception
            lista_generos.SelectedIndex = -1
        End Try
    End Sub
    ''' <summary>
    ''' Replaces the items with fifty built-in genres, each translated before it is added, then
    ''' sorts them by their translated text.
    ''' </summary>
    Public Shared Sub cargarListaGenerosDef(ByRef lista_generos As ComboBox)
        lista_generos.Items.Clear()
        lista_generos.Items.Add(idioma.traducir("ACCIÓN", False))
        lista_generos.Items.Add(idioma.traducir("ACCIÓN 1º PERSONA", False))
        lista_generos.Items.Add(idioma.traducir("ACCIÓN 3º PERSONA", False))
        lista_generos.Items.Add(idioma.traducir("ACCIÓN ESTRATÉGICA", False))
        lista_generos.Items.Add(idioma.traducir("ACCIÓN AVENTURA", False))
        lista_generos.Items.Add(idioma.traducir("ARCADE", False))
        lista_generos.Items.Add(idioma.traducir("ARCADE 2D", False))
        lista_generos.Items.Add(idioma.traducir("ARCADE 3D", False))
        lista_generos.Items.Add(idioma.traducir("AVENTURA CONVERSACIONAL", False))
        lista_generos.Items.Add(idioma.traducir("AVENTURA DE ACCIÓN", False))
        lista_generos.Items.Add(idioma.traducir("AVENTURA GRÁFICA", False))
        lista_generos.Items.Add(idioma.traducir("AVENTURA POINT&CLICK", False))
        lista_generos.Items.Add(idioma.traducir("AVENTURAS", False))
        lista_generos.Items.Add(idioma.traducir("BEAT'EM UP", False))
        lista_generos.Items.Add(idioma.traducir("CARRERAS", False))
        lista_generos.Items.Add(idioma.traducir("CARRERAS ARCADE", False))
        lista_generos.Items.Add(idioma.traducir("CARTAS", False))
        lista_generos.Items.Add(idioma.traducir("CASUAL", False))
        lista_generos.Items.Add(idioma.traducir("DEMO", False))
        lista_generos.Items.Add(idioma.traducir("DEPORTES", False))
        lista_generos.Items.Add(idioma.traducir("EDUCACIÓN", False))
        lista_generos.Items.Add(idioma.traducir("ESTRATEGIA", False))
        lista_generos.Items.Add(idioma.traducir("ESTRATEGIA TIEMPO REAL", False))
        lista_generos.Items.Add(idioma.traducir("ESTRATEGIA POR TURNOS", False))
        lista_generos.Items.Add(idioma.traducir("FAMILIAR", False))
        lista_generos.Items.Add(idioma.traducir("FPS", False))
        lista_generos.Items.Add(idioma.traducir("INDEPENDIENTE", False))
        lista_generos.Items.Add(idioma.traducir("INDIE", False))
        lista_generos.Items.Add(idioma.traducir("LÓGICA", False))
        lista_generos.Items.Add(idioma.traducir("LUCHA", False))
        lista_generos.Items.Add(idioma.traducir("TABLERO", False))
        lista_generos.Items.Add(idioma.traducir("MMORPG", False))
        lista_generos.Items.Add(idioma.traducir("MUTIJUGADOR ONLINE", False))
        lista_generos.Items.Add(idioma.traducir("MÚSICA", False))
        lista_generos.Items.Add(idioma.traducir("PLATAFORMAS", False))
        lista_generos.Items.Add(idioma.traducir("PLATAFORMAS 2D", False))
        lista_generos.Items.Add(idioma.traducir("PLATAFORMAS 3D", False))
        lista_generos.Items.Add(idioma.traducir("PROGRAMA", False))
        lista_generos.Items.Add(idioma.traducir("PUZZLE", False))
        lista_generos.Items.Add(idioma.traducir("ROL", False))
        lista_generos.Items.Add(idioma.traducir("ROL CLÁSICO", False))
        lista_generos.Items.Add(idioma.traducir("ROL ONLINE", False))
        lista_generos.Items.Add(idioma.traducir("RTS", False))
        lista_generos.Items.Add(idioma.traducir("SANDBOX", False))
        lista_generos.Items.Add(idioma.traducir("SHOOT'EM UP", False))
        lista_generos.Items.Add(idioma.traducir("SIGILO/INFILTRACIÓN", False))
        lista_generos.Items.Add(idioma.traducir("SIMULADOR", False))
        lista_generos.Items.Add(idioma.traducir("SURVIVAL", False))
        lista_generos.Items.Add(idioma.traducir("SURVIVAL HORROR", False))
        lista_generos.Items.Add(idioma.traducir("TPS", False))
        ' Sorting follows the translated text, so the final order depends on the active language.
        lista_generos.Sorted = True
    End Sub
    ''' <summary>
    ''' Same fifty defaults as the ComboBox overload, for a toolbar combo box.
    ''' </summary>
    Public Shared Sub cargarListaGenerosDef(ByRef lista_generos As ToolStripComboBox)
        lista_generos.Items.Clear()
        lista_generos.Items.Add(idioma.traducir("ACCIÓN", False))
        lista_generos.Items.Add(idioma.traducir("ACCIÓN 1º PERSONA", False))
        lista_generos.Items.Add(idioma.traducir("ACCIÓN 3º PERSONA", False))
        lista_generos.Items.Add(idioma.traducir("ACCIÓN ESTRATÉGICA", False))
        lista_generos.Items.Add(idioma.traducir("ACCIÓN AVENTURA", False))
        lista_generos.Items.Add(idioma.traducir("ARCADE", False))
        lista_generos.Items.Add(idioma.traducir("ARCADE 2D", False))
        lista_generos.Items.Add(idioma.traducir("ARCADE 3D", False))
        lista_generos.Items.Add(idioma.traducir("AVENTURA CONVERSACIONAL", False))
        lista_generos.Items.Add(idioma.traducir("AVENTURA DE ACCIÓN", False))
        lista_generos.Items.Add(idioma.traducir("AVENTURA GRÁFICA", False))
        lista_generos.Items.Add(idioma.traducir("AVENTURA POINT&CLICK", False))
        lista_generos.Items.Add(idioma.traducir("AVENTURAS", False))
        lista_generos.Items.Add(idioma.traducir("BEAT'EM UP", False))
        lista_generos.Items.Add(idioma.traducir("CARRERAS", False))
        lista_generos.Items.Add(idioma.traducir("CARRERAS ARCADE", False))
        lista_generos.Items.Add(idioma.traducir("CARTAS", False))
        lista_generos.Items.Add(idioma.traducir("CASUAL", False))
        lista_generos.Items.Add(idioma.traducir("DEMO", False))
        lista_generos.Items.Add(idioma.traducir("DEPORTES", False))
        lista_generos.Items.Add(idioma.traducir("EDUCACIÓN", False))
        lista_generos.Items.Add(idioma.traducir("ESTRATEGIA", False))
        lista_generos.Items.Add(idioma.traducir("ESTRATEGIA TIEMPO REAL", False))
        lista_generos.Items.Add(idioma.traducir("ESTRATEGIA POR TURNOS", False))
        lista_generos.Items.Add(idioma.traducir("FAMILIAR", False))
        lista_generos.Items.Add(idioma.traducir("FPS", False))
        lista_generos.Items.Add(idioma.traducir("INDEPENDIENTE", False))
        lista_generos.Items.Add(idioma.traducir("INDIE", False))
        lista_generos.Items.Add(idioma.traducir("LÓGICA", False))
        lista_generos.Items.Add(idioma.traducir("LUCHA", False))
        lista_generos.Items.Add(idioma.traducir("TABLERO", False))
        lista_generos.Items.Add(idioma.traducir("MMORPG", False))
        lista_generos.Items.Add(idioma.traducir("MUTIJUGADOR ONLINE", False))
        lista_generos.Items.Add(idioma.traducir("MÚSICA", False))
        lista_generos.Items.Add(idioma.traducir("PLATAFORMAS", False))
        lista_generos.Items.Add(idioma.traducir("PLATAFORMAS 2D", False))
        lista_generos.Items.Add(idioma.traducir("PLATAFORMAS 3D", False))
        lista_generos.Items.Add(idioma.traducir("PROGRAMA", False))
        lista_generos.Items.Add(idioma.traducir("PUZZLE", False))
        lista_generos.Items.Add(idioma.traducir("ROL", False))
        lista_generos.Items.Add(idioma.traducir("ROL CLÁSICO", False))
        lista_generos.Items.Add(idioma.traducir("ROL ONLINE", False))
        lista_generos.Items.Add(idioma.traducir("RTS", False))
        lista_generos.Items.Add(idioma.traducir("SANDBOX", False))
        lista_generos.Items.Add(idioma.traducir("SHOOT'EM UP", False))
        lista_generos.Items.Add(idioma.traducir("SIGILO/INFILTRACIÓN", False))
        lista_generos.Items.Add(idioma.traducir("SIMULADOR", False))
        lista_generos.Items.Add(idioma.traducir("SURVIVAL", False))
        lista_generos.Items.Add(idioma.traducir("SURVIVAL HORROR", False))
        lista_generos.Items.Add(idioma.traducir("TPS", False))
        lista_generos.Sorted = True
    End Sub
    ''' <summary>
    ''' Same fifty defaults as the ComboBox overload, for a list box.
    ''' </summary>
    Public Shared Sub cargarListaGenerosDef(ByRef lista_generos As ListBox)
        lista_generos.Items.Clear()
        lista_generos.Items.Add(idioma.traducir("ACCIÓN", False))
        lista_generos.Items.Add(idioma.traducir("ACCIÓN 1º PERSONA", False))
        lista_generos.Items.Add(idioma.traducir("ACCIÓN 3º PERSONA", False))
        lista_generos.Items.Add(idioma.traducir("ACCIÓN ESTRATÉGICA", False))
        lista_generos.Items.Add(idioma.traducir("ACCIÓN AVENTURA", False))
        lista_generos.Items.Add(idioma.traducir("ARCADE", False))
        lista_generos.Items.Add(idioma.traducir("ARCADE 2D", False))
        lista_generos.Items.Add(idioma.traducir("ARCADE 3D", False))
        lista_generos.Items.Add(idioma.traducir("AVENTURA CONVERSACIONAL", False))
        lista_generos.Items.Add(idioma.traducir("AVENTURA DE ACCIÓN", False))
        lista_generos.Items.Add(idioma.traducir("AVENTURA GRÁFICA", False))
        lista_generos.Items.Add(idioma.traducir("AVENTURA POINT&CLICK", False))
        lista_generos.Items.Add(idioma.traducir("AVENTURAS", False))
        lista_generos.Items.Add(idioma.traducir("BEAT'EM UP", False))
        lista_generos.Items.Add(idioma.traducir("CARRERAS", False))
        lista_generos.Items.Add(idioma.traducir("CARRERAS ARCADE", False))
        lista_generos.Items.Add(idioma.traducir("CARTAS", False))
        lista_generos.Items.Add(idioma.traducir("CASUAL", False))
        lista_generos.Items.Add(idioma.traducir("DEMO", False))
        lista_generos.Items.Add(idioma.traducir("DEPORTES", False))
        lista_generos.Items.Add(idioma.traducir("EDUCACIÓN", False))
        lista_generos.Items.Add(idioma.traducir("ESTRATEGIA", False))
        lista_generos.Items.Add(idioma.traducir("ESTRATEGIA TIEMPO REAL", False))
        lista_generos.Items.Add(idioma.traducir("ESTRATEGIA POR TURNOS", False))
        lista_generos.Items.Add(idioma.traducir("FAMILIAR", False))
        lista_generos.Items.Add(idioma.traducir("FPS", False))
        lista_generos.Items.Add(idioma.traducir("INDEPENDIENTE", False))
        lista_generos.Items.Add(idioma.traducir("INDIE", False))
        lista_generos.Items.Add(idioma.traducir("LÓGICA", False))
        lista_generos.Items.Add(idioma.traducir("LUCHA", False))
        lista_generos.Items.Add(idioma.traducir("TABLERO", False))
        lista_generos.Items.Add(idioma.traducir("MMORPG", False))
        lista_generos.Items.Add(idioma.traducir("MUTIJUGADOR ONLINE", False))
        lista_generos.Items.Add(idioma.traducir("MÚSICA", False))
        lista_generos.Items.Add(idioma.traducir("PLATAFORMAS", False))
        lista_generos.Items.Add(idioma.traducir("PLATAFORMAS 2D", False))
        lista_generos.Items.Add(idioma.traducir("PLATAFORMAS 3D", False))
        lista_generos.Items.Add(idioma.traducir("PROGRAMA", False))
        lista_generos.Items.Add(idioma.traducir("PUZZLE", False))
        lista_generos.Items.Add(idioma.traducir("ROL", False))
        lista_generos.Items.Add(idioma.traducir("ROL CLÁSICO", False))
        lista_generos.Items.Add(idioma.traducir("ROL ONLINE", False))
        lista_generos.Items.Add(idioma.traducir("RTS", False))
        lista_generos.Items.Add(idioma.traducir("SANDBOX", False))
        lista_generos.Items.Add(idioma.traducir("SHOOT'EM UP", False))
        lista_generos.Items.Add(idioma.traducir("SIGILO/INFILTRACIÓN", False))
        lista_generos.Items.Add(idioma.traducir("SIMULADOR", False))
        lista_generos.Items.Add(idioma.traducir("SURVIVAL", False))
        lista_generos.Items.Add(idioma.traducir("SURVIVAL HORROR", False))
        lista_generos.Items.Add(idioma.traducir("TPS", False))
        lista_generos.Sorted = True
    End Sub
    ''' <summary>
    ''' Joins the list box items, uppercased, with line feeds, encrypts them with the same fixed key
    ''' the loaders use, and overwrites the genre file; any failure returns False.
    ''' </summary>
    Public Shared Function guardarListaGeneros(ByVal ListaGeneros As ListBox) As Boolean
        Try
            crearDirs()
            Dim i As Integer = 0
            Dim contenido As New RichTextBox
            Do While i < ListaGeneros.Items.Count
                If contenido.Text = "" Then
                    contenido.Text = ListaGeneros.Items(i).ToString.ToUpper
                Else
                    contenido.Text += vbLf & ListaGeneros.Items(i).ToString.ToUpper
                End If
                i += 1
            Loop
            ' The file is overwritten completely, so the saved list replaces the previous one
            ' rather than adding to it.
            Dim guardar As New StreamWriter(f_generos, False, System.Text.Encoding.Default)
            guardar.Write(AES.CicloEncriptar(contenido.Text, "www.lanrofen.com", 1))
            guardar.Close()
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Builds day, month and year with the given separator, zero-padding the day and month, so day
    ''' 5 of month 3 with "." gives "05.03." followed by the four-digit year.
    ''' </summary>
    Public Shared Function getFecha(ByVal separador As String) As String
        Dim d As String = Now.Day
        Dim m As String = Now.Month
        Dim y As String = Now.Year
        If d.Length = 1 Then d = "0" & d
        If m.Length = 1 Then m = "0" & m
        Return d & separador & m & separador & y
    End Function
    ''' <summary>
    ''' Uses the 24-hour clock with each part padded to two digits, so 9:07:30 with ":" gives
    ''' "09:07:30".
    ''' </summary>
    Public Shared Function getHora(ByVal separador As String) As String
        Dim h As String = Now.Hour
        Dim m As String = Now.Minute
        Dim s As String = Now.Second
        If h.Length = 1 Then h = "0" & h
        If m.Length = 1 Then m = "0" & m
        If s.Length = 1 Then s = "0" & s
        Return h & separador & m & separador & s
    End Function
    ''' <summary>
    ''' Opens the restore dialog and returns its RECARGAR flag only when the dialog closes with OK;
    ''' every other outcome, including an exception, returns False.
    ''' </summary>
    Public Shared Function LoadBackup(ByVal confirmar As Boolean) As Boolean
        Try
            Dim rest As New backupsRest
            If rest.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Return rest.RECARGAR
            End If
        Catch ex As Exception
            MostrarExcepcion(ex.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Copies the data files and the referenced cover images into a new backup folder while a
    ''' progress window is shown; cancelling or any error deletes that folder and returns False.
    ''' </summary>
    Public Shared Function MakeBackup(ByVal confirmar As Boolean, ByVal backup_diario As Boolean) As Boolean
        Dim estadoBackup As New backups(idioma.traducir("Realizando copia de seguridad", False), Not backup_diario)
        estadoBackup.Show()
        Dim copiarImgs = False
        Dim ruta As String = ""
        Try
            If backup_diario Then
                ' A daily backup always reuses the same folder, while a manual one gets a folder
                ' named by date and time such as "05.03.yyyy-09.07.30".
                ruta = d_backups & "backup_diario\"
            Else
                ruta = d_backups & getFecha(".") & "-" & getHora(".") & "\"
            End If
            Try
                'Eliminando el directorio si es que ya existe
                My.Computer.FileSystem.DeleteDirectory(ruta, FileIO.DeleteDirectoryOption.DeleteAllContents)
            Catch ex As Exception
                MostrarExcepcion(ex.Message)
            End Try
            'Creando directorios necesarios
            crearDirs()
            ' Any earlier folder with the same name has just been deleted, so each run starts from
            ' an empty destination.
            My.Computer.FileSystem.CreateDirectory(ruta)
            My.Computer.FileSystem.CreateDirectory(ruta & "data\")
            My.Computer.FileSystem.CreateDirectory(ruta & "images\")
            ' Files from every subfolder of data are copied flat into a single data folder by file
            ' name, so two files with the same name in different subfolders overwrite each other.
            Dim todosRuta As String() = My.Computer.FileSystem.GetFiles(Sistema.d_datos, FileIO.SearchOption.SearchAllSubDirectories, "*.*").ToArray
            ' Only the top-level cover folders are listed; each one is handled as a separate
            ' catalog in the loop below.
            Dim todosRutaImgs As String() = My.Computer.FileSystem.GetDirectories(Sistema.d_caratulas, FileIO.SearchOption.SearchTopLevelOnly, "**").ToArray

            Dim j As Integer = 0
            Dim i As Integer = 0
            For Each f As String In todosRuta
                Dim mofo As String = f
                Dim cpf As String = ruta & "data\" & Path.GetFileName(f)
                My.Computer.FileSystem.CopyFile(mofo, cpf, True)
                estadoBackup.cambiarEstado(1, j, todosRuta.Count, -1, -1)
                j += 1
            Next
            j = 0
            i = 0
            estadoBackup.resetEstado(3)
            ' Cancellation is checked only after all data files have been copied, and again
            ' between the image steps.
            If estadoBackup.CANCELAR Then
                Try
                    'Eliminando el directorio si es que ya existe
                    My.Computer.FileSystem.DeleteDirectory(ruta, FileIO.DeleteDirectoryOption.DeleteAllContents)
                Catch ex As Exception
                    MostrarExcepcion(ex.Message)
                End Try
            Else
                For Each s As String In todosRutaImgs
                    Dim fine As String = ""
                    Dim finei As String = ""
                    Dim son As String = ""
                    Dim sonImgs As String = ""
                    Dim sonGenero As String = ""
                    Dim sonEsta As String = ""
                    ' Only .png files are considered, matching the ".png" extension added to
                    ' catalog entries below.
                    Dim todosRutaInImgs As String() = My.Computer.FileSystem.GetFiles(s, FileIO.SearchOption.SearchTopLevelOnly, "*.png").ToArray
                    Dim arrayImgsVerificadas As New ArrayList
                    Dim arraytodosJuegos As New ArrayList
                    If estadoBackup.CANCELAR Then
                        Try
                            'Eliminando el directorio si es que ya existe
                            My.Computer.FileSystem.DeleteDirectory(ruta, FileIO.DeleteDirectoryOption.DeleteAllContents)
                        Catch ex As Exception
                            MostrarExcepcion(ex.Message)
                        End Try
                        ' Exit Try leaves the outer Try, so control goes on to hide the progress
                        ' window and return False.
                        Exit Try
                    Else
                        'LEEMOS TODOS LOS JUEGOS PARA AÑADIR TODAS LAS IMAGENES NECESARIAS
                        Try
                            ' Both catalogs are read again for every cover folder; reading a
                            ' catalog stops at the first line without the expected fields, keeping
                            ' the paths gathered so far.
                            Using lector As New StreamReader(f_juegos, System.Text.Encoding.Default, True)
                                Do Until lector.EndOfStream
                                    Dim DATO() As String = lector.ReadLine.Split("·")
                                    sonEsta = DATO(0)
                                    son = DATO(1)
                                    sonImgs = DATO(2)
                                    sonGenero = DATO(3)
                                    ' The image field "folder\name" is split on the backslash, and
                                    ' the ".png" path is rebuilt under the covers folder.
                                    Dim sonImg() As String = sonImgs.Split("\")
                                    Dim sonDirec As String = sonImg(0)
                                    Dim sonName As String = sonImg(1)
                                    Dim demE As String = d_caratulas & sonDirec & "\" & sonName & ".png"
                                    ' Backslashes become the platform separator so that the
                                    ' strings match the paths GetFiles returns on any system.
                                    arrayImgsVerificadas.Add(demE.Replace("\", IO.Path.DirectorySeparatorChar))
                                Loop
                            End Using
                        Catch ex As Exception

                        End Try
                        If estadoBackup.CANCELAR Then
                            Try
                                'Eliminando el directorio si es que ya existe
                                My.Computer.FileSystem.DeleteDirectory(ruta, FileIO.DeleteDirectoryOption.DeleteAllContents)
                            Catch ex As Exception
                                MostrarExcepcion(ex.Message)
                            End Try
                            Exit Try
                        End If
                        'LEEMOS TODOS LOS PROGRAMAS PARA AÑADIR TODAS LAS IMAGENES NECESARIAS
                        Try
                            Using lector As New StreamReader(f_programas, System.Text.Encoding.Default, True)
                                Do Until lector.EndOfStream
                                    Dim DATO() As String = lector.ReadLine.Split("·")
                                    sonEsta = DATO(0)
                                    son = DATO(1)
                                    sonImgs = DATO(2)
                                    sonGenero = DATO(3)
                                    Dim sonImg() As String = sonImgs.Split("\")
                                    Dim sonDirec As String = sonImg(0)
                                    Dim sonName As String = sonImg(1)
                                    Dim demE As String = d_caratulas & sonDirec & "\" & sonName & ".png"
                                    arraytodosJuegos.Add(demE.Replace("\", IO.Path.DirectorySeparatorChar))
                                Loop
                            End Using
                        Catch ex As Exception

                        End Try
                        ' The test depends only on the catalogs, not on the folder, so it gives
                        ' the same answer for every folder in a run.
                        If arrayImgsVerificadas.Count > 0 Or arraytodosJuegos.Count > 0 Then 'EXISTE ESTE CATALOGO

                            For Each f As String In todosRutaInImgs

                                If estadoBackup.CANCELAR Then
                                    'Eliminando el directorio si es que ya existe
                                    Try
                                        My.Computer.FileSystem.DeleteDirectory(ruta, FileIO.DeleteDirectoryOption.DeleteAllContents)
                                    Catch ex As Exception
                                        MostrarExcepcion(ex.Message)
                                    End Try
                                    Exit Try
                                Else
                                    ' Each covers subfolder is mirrored under the backup's images
                                    ' folder, which is created even when none of its files is
                                    ' referenced.
                                    Dim newS As String = ruta & "images\" & Path.GetFileName(Path.GetDirectoryName(f)) & "\"
                                    fine = f
                                    finei = newS & Path.GetFileName(f)
                                    My.Computer.FileSystem.CreateDirectory(newS)
                                    ' ArrayList.Contains compares the strings exactly, so a cover
                                    ' is copied only when its catalog path matches the file path
                                    ' in the same letter case.
                                    If arrayImgsVerificadas.Contains(fine) Or arraytodosJuegos.Contains(fine) Then 'Si contiene la imagen
                                        Try

                                            My.Computer.FileSystem.CopyFile(fine, finei, True)


                                        Catch ex As Exception
                                            MostrarExcepcion(ex.Message)
                                        End Try
                                    End If

                                    j += 1
                                    estadoBackup.cambiarEstado(1, j, todosRutaInImgs.Count, -1, -1)

                                End If


                            Next
                            i += 1
                            j = 0
                            estadoBackup.resetEstado(1)
                            estadoBackup.cambiarEstado(2, -1, -1, i, todosRutaImgs.Count)
                            ' copiarImgs ends with the value from the last folder processed; when
                            ' there are no cover folders at all it stays False.
                            copiarImgs = True
                        Else
                            copiarImgs = False
                        End If
                    End If

                Next
                estadoBackup.Hide()
                ' confirmar only controls whether the result message is shown; the copying does
                ' not depend on it.
                If confirmar Then
                    If copiarImgs Then
                        mybox(Msg.information, idioma.traducir("COPIA CORRECTA", False), idioma.traducir("Copia de seguridad realizada con éxito.", False))
                    Else
                        mybox(Msg.err, idioma.traducir("ERROR", False), idioma.traducir("No es posible realizar la copia de seguridad, no se ha encontrado ningún archivo.", False))
                    End If
                End If
                ' When no cover was found, the whole backup folder, data files included, is
                ' removed, yet the method still returns True.
                If Not copiarImgs Then
                Try
                    'Eliminando el directorio si es que ya existe
                    My.Computer.FileSystem.DeleteDirectory(ruta, FileIO.DeleteDirectoryOption.DeleteAllContents)
                Catch ex As Exception

                End Try
                End If
                Return True
            End If
        Catch ex As Exception
            Try
                'Eliminando el directorio si es que ya existe
                My.Computer.FileSystem.DeleteDirectory(ruta, FileIO.DeleteDirectoryOption.DeleteAllContents)
            Catch ex2 As Exception

            End Try
            If confirmar Then mybox(Msg.err, idioma.traducir("ERROR", False), idioma.traducir("Se ha producido un error al realizar la copia de seguridad.", False))
        End Try
        estadoBackup.Hide()
        Return False
    End Function
    ''' <summary>
    ''' Adds the lowercased title to the encrypted cover request list unless a line already matches
    ''' it ignoring case, then rewrites the file; it returns True whenever the write succeeds, even
    ''' when nothing new was added.
    ''' </summary>
    Public Shared Function añadirSolicitudCaratula(ByVal titulo As String) As Boolean
        titulo = titulo.ToLower
        crearDirs()
        Dim contenido As New RichTextBox
        Dim ficheroCorrecto As Boolean = False

        Try
            Dim lector As New StreamReader(f_solicitudes, System.Text.Encoding.Default, True)
            Do Until lector.EndOfStream
                ' ReadToEnd consumes the whole stream, so this loop body runs at most once; a
                ' missing file leaves the content empty.
                contenido.Text = AES.CicloDesencriptar(lector.ReadToEnd(), "www.lanrofen.com", 1)
            Loop
            lector.Close()
        Catch ex As Exception
        End Try

        If Not contieneLinea(contenido, titulo) Then
            If contenido.Text = "" Then
                contenido.Text = titulo
            Else
                contenido.Text += vbLf & titulo
            End If
        End If
        Try
            Dim escritor As New StreamWriter(f_solicitudes, False, System.Text.Encoding.Default)
            escritor.Write(AES.CicloEncriptar(contenido.Text, "www.lanrofen.com", 1))
            escritor.Close()
            Return True
        Catch ex As Exception

        End Try
        Return False
    End Function
    ''' <summary>
    ''' Reads the encrypted request list the same way as añadirSolicitudCaratula and reports whether
    ''' the lowercased title is one of its lines.
    ''' </summary>
    Public Shared Function existeSolicitudCaratula(ByVal titulo As String) As Boolean
        titulo = titulo.ToLower
        crearDirs()
        Dim contenido As New RichTextBox
        Dim ficheroCorrecto As Boolean = False
        Try
            Dim lector As New StreamReader(f_solicitudes, System.Text.Encoding.Default, True)
            Do Until lector.EndOfStream
                contenido.Text = AES.CicloDesencriptar(lector.ReadToEnd(), "www.lanrofen.com", 1)
            Loop
            lector.Close()
        Catch ex As Exception
        End Try
        If contieneLinea(contenido, titulo) Then
            Return True
        End If
        Return False
    End Function
    ''' <summary>
    ''' Expects titulo already lowercased, as both callers do, and lowercases each line before
    ''' comparing, so a stored "Doom" matches "doom".
    ''' </summary>
    Private Shared Function contieneLinea(ByVal texto As RichTextBox, ByVal titulo As String) As Boolean
        For Each linea As String In texto.Lines
            If linea.ToLower = titulo Then Return True
        Next
        Return False
    End Function
    ''' <summary>
    ''' Keeps one "element=option" line per element in the encrypted launch options file: the first
    ''' line whose key matches is removed and the new value is appended at the end.
    ''' </summary>
    Public Shared Function guardarOpcionesLanzamiento(ByVal elemento As String, ByVal tipo As Integer) As Boolean
        elemento = elemento.ToLower
        crearDirs()
        Dim contenido As New RichTextBox
        Dim resultado As Boolean = False
        Try
            Dim lector As New StreamReader(f_opcsLanzamiento, System.Text.Encoding.Default, True)
            Do Until lector.EndOfStream
                contenido.Text = AES.CicloDesencriptar(lector.ReadToEnd(), "www.lanrofen.com", 1)
            Loop
            lector.Close()
        Catch ex As Exception
        End Try
        Try
            Dim array As New ArrayList
            For Each linea As String In contenido.Lines
                array.Add(linea.ToLower)
            Next
            Dim pos As Integer = -1
            For k As Integer = 0 To array.Count - 1
                ' Lines were lowercased when loaded, so keys match case-insensitively; a line
                ' without "=" has its whole text as the key.
                If array(k).ToString.Split("="c)(0) = elemento Then
                    pos = k
                    Exit For
                End If
            Next
            Dim i As Integer = 0
            If pos = -1 Then
                array.Add(elemento & "=" & tipo)
            Else
                ' Updating moves the entry to the end, so "doom=1" then "quake=2" followed by
                ' saving ("Doom", 2) gives "quake=2" then "doom=2".
                array.RemoveAt(pos)
                array.Add(elemento & "=" & tipo)
            End If
            contenido.Text = ""
            Do While i < array.Count
                If contenido.Text = "" Then
                    contenido.Text = array(i).ToString
                Else
                    contenido.Text += vbLf & array(i).ToString
                End If
                i += 1
            Loop

            Dim escritor As New StreamWriter(f_opcsLanzamiento, False, System.Text.Encoding.Default)
            escritor.Write(AES.CicloEncriptar(contenido.Text, "www.lanrofen.com", 1))
            escritor.Close()
            resultado = True
        Catch ex As Exception

            ' If the rewrite fails the file is deleted, so later loads fall back to the default
            ' option 1.
            Try
                My.Computer.FileSystem.DeleteFile(f_opcsLanzamiento)
            Catch ex2 As Exception

            End Try
        End Try
        Return resultado
    End Function
    ''' <summary>
    ''' Returns the stored launch option for the lowercased element name, using 1 when the element
    ''' is missing, the value is not numeric, or the value is anything other than 1 or 2.
    ''' </summary>
    Public Shared Function cargarOpcionesLanzamiento(ByVal elemento As String) As Integer
        elemento = elemento.ToLower
        crearDirs()
        Dim contenido As New RichTextBox
        Dim resultado As Integer = 1
        Try
            Dim lector As New StreamReader(f_opcsLanzamiento, System.Text.Encoding.Default, True)
            Do Until lector.EndOfStream
                contenido.Text = AES.CicloDesencriptar(lector.ReadToEnd(), "www.lanrofen.com", 1)
            Loop
            lector.Close()
        Catch ex As Exception
        End Try

        Dim arrayElems As New ArrayList
        Dim arrayVal As New ArrayList
        For Each linea As String In contenido.Lines
            Dim tmp() As String = linea.ToLower.Split("=")
            arrayElems.Add(tmp(0))
            arrayVal.Add(tmp(1))
        Next
        Dim pos As Integer = arrayElems.IndexOf(elemento)
        Try
            If pos = -1 Then
            Else
                ' The stored text is converted to Integer here; non-numeric text throws and is
                ' caught, leaving the default 1.
                resultado = arrayVal(pos).ToString
            End If
        Catch ex As Exception
        End Try
        ' Out-of-range values are clamped to 1, so "doom=7" reads as 1 while "doom=2" reads as 2.
        If resultado <> 1 And resultado <> 2 Then resultado = 1
        Return resultado
    End Function
    ''' <summary>
    ''' Moves file to the front of the recent list, or inserts it there, and writes back at most
    ''' maxLista entries, so the oldest one falls off.
    ''' </summary>
    Public Shared Sub addJuegoProgramaReciente(ByVal file As String, Optional ByVal maxLista As Integer = 5)
        Dim array As New ArrayList
        Try
            Sistema.crearDirs()
            Try
                Dim lector As New IO.StreamReader(f_ultimosElems, System.Text.Encoding.Default, True)
                Do Until lector.EndOfStream
                    array.Add(lector.ReadLine)
                Loop
                lector.Close()
            Catch ex As Exception
            End Try
            ' IndexOf compares exactly, so the same path in a different letter case counts as a
            ' new entry.
            Dim pos As Integer = array.IndexOf(file)
            If pos = -1 Then
                array.Insert(0, file)
            Else
                array.RemoveAt(pos)
                array.Insert(0, file)
            End If
            Try
                Dim i As Integer = 0
                Dim cont As Integer = 0
                Dim escritor As New StreamWriter(f_ultimosElems, False, System.Text.Encoding.Default)
                ' With five entries a,b,c,d,e, adding f writes f,a,b,c,d, dropping e, while adding
                ' c writes c,a,b,d,e; a maxLista of 0 writes an empty file.
                Do While cont < maxLista And cont < array.Count

                    escritor.WriteLine(array(i).ToString)
                    i += 1
                    cont += 1
                Loop
                escritor.Close()
            Catch ex As Exception
                'Imposible guardar 
            End Try
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Looks up the number stored for the lowercased file name without extension and formats it as
    ''' hours, minutes and seconds, each padded to at least two digits.
    ''' </summary>
    Public Shared Function GET_TIEMPO_DE_JUEGO_STR(ByVal F As String) As String
        Dim Tiempo_str As String = ""
        Dim Tiempo_in_min As Long = 0
        Dim Tiempo_RES_f As Long = 0
        Dim Tiempo_in_min_RES_f As Long = 0
        Dim Tiempo_in_h As Long = 0
        Dim h As String = ""
        Dim m As String = ""
        Dim s As String = ""
        Dim tReal_s As Long = 0
        Dim tReal_m As Long = 0
        Try
            Dim nombre As String = Path.GetFileNameWithoutExtension(F).ToLower
            'Buscamos si el juego esta en dicha lista
            Using lector As New StreamReader(Sistema.f_timecontrol, System.Text.Encoding.Default, True)
                Do Until lector.EndOfStream
                    Dim lin() As String = lector.ReadLine.Split("=")
                    ' The key is compared exactly against the lowercased name, so entries must be
                    ' stored lowercase to be found; the first match wins.
                    If lin(0) = nombre Then
                        Tiempo_in_min = lin(1)
                        Exit Do
                    End If
                Loop
            End Using
            ' The stored number is split as a count of seconds: 3725 gives 62 whole minutes and 5
            ' seconds, then 1 hour and 2 minutes, that is "01h:02m:05s".
            Tiempo_in_min_RES_f = Tiempo_in_min \ 60
            Tiempo_RES_f = Tiempo_in_min Mod 60
            Tiempo_in_h = Tiempo_in_min_RES_f \ 60
            tReal_m = Tiempo_in_min_RES_f Mod 60
            tReal_s = Tiempo_RES_f
            ' Hours are not capped, so 100 hours or more produce three digits.
            h = Tiempo_in_h
            m = tReal_m
            s = tReal_s
            If h.Length = 1 Then h = "0" & h
            If m.Length = 1 Then m = "0" & m
            If s.Length = 1 Then s = "0" & s
            Tiempo_str = h & "h:" & m & "m:" & s & "s"
        Catch ex As Exception
            ' A missing file or non-numeric value gives the zero string; a name with no entry
            ' gives the same result through the zero default.
            Tiempo_str = "00h:00m:00s"
        End Try
        Return Tiempo_str
    End Function
    ''' <summary>
    ''' Returns the raw stored number for the file, 0 when there is no entry or the file cannot be
    ''' read.
    ''' </summary>
    Public Shared Function GET_TIEMPO_DE_JUEGO_NUM(ByVal F As String) As Long
        Dim Tiempo_in_min As Long
        Try
            Dim nombre As String = Path.GetFileNameWithoutExtension(F).ToLower
            'Buscamos si el juego esta en dicha lista
            Using lector As New StreamReader(Sistema.f_timecontrol, System.Text.Encoding.Default, True)
                Do Until lector.EndOfStream
                    Dim lin() As String = lector.ReadLine.Split("=")
                    If lin(0) = nombre Then
                        Tiempo_in_min = lin(1)
                        Exit Do
                    End If
                Loop
            End Using
            Return Tiempo_in_min
        Catch ex As Exception
            Return 0
        End Try
    End Function
    ''' <summary>
    ''' Returns the value of the first entry whose name matches case-insensitively, or the text
    ''' "NULL" when there is none or the file cannot be read.
    ''' </summary>
    Public Shared Function GET_PARAMETROS(ByVal NOMBRE As String) As String
        Dim devolver As String = "NULL"
        Sistema.crearDirs()
        Try
            Dim lector As New IO.StreamReader(f_parameters, System.Text.Encoding.Default, True)
            Do Until lector.EndOfStream
                ' Splitting into at most two parts keeps any further "=" in the value, so
                ' "ruta=a=b" yields "a=b".
                Dim strActual() As String = lector.ReadLine.Split(New Char() {"="c}, 2)
                NOMBRE = NOMBRE.ToLower
                If strActual.Length = 2 Then
                    If strActual(0).ToLower = NOMBRE Then
                        devolver = strActual(1)
                        Exit Do
                    End If
                End If
            Loop
            lector.Close()
        Catch ex As Exception
            devolver = "NULL"
        End Try
        Return devolver
    End Function
    ''' <summary>
    ''' Rewrites the parameter file with NOMBRE set to PARAMETROS; an empty PARAMETROS removes the
    ''' entry, and a name not found is appended at the end.
    ''' </summary>
    Public Shared Sub SET_PARAMETROS(ByVal NOMBRE As String, ByVal PARAMETROS As String)
        Dim i As Integer = 0
        Dim listaNames As New ArrayList
        Dim listaParams As New ArrayList
        Sistema.crearDirs()
        Try
            Dim lector As New IO.StreamReader(f_parameters, System.Text.Encoding.Default, True)
            Do Until lector.EndOfStream
                Dim strActual() As String = lector.ReadLine.Split(New Char() {"="c}, 2)
                If strActual.Length = 2 Then
                    ' Lines without "=" are not kept, so they disappear when the file is
                    ' rewritten.
                    listaNames.Add(strActual(0))
                    listaParams.Add(strActual(1))
                End If
            Loop
            lector.Close()
        Catch ex As Exception

        End Try
        Dim guardado As Boolean = False
        Try
            Dim escritor As New StreamWriter(f_parameters, False, System.Text.Encoding.Default)
            Do While i < listaNames.Count
                Try
                    Dim strActual As String = NOMBRE.ToLower
                    Dim nAct As String = listaNames(i).ToString.ToLower
                    Dim pAct As String = listaParams(i).ToString
                    If strActual = nAct Then
                        If PARAMETROS <> "" Then
                            ' The changed entry is written with NOMBRE in the caller's case, and
                            ' every matching line is replaced, so duplicate names all receive the
                            ' new value.
                            escritor.WriteLine(NOMBRE & "=" & PARAMETROS)
                        End If
                        guardado = True
                    Else
                        ' Other names are written back lowercased, and entries with empty values
                        ' are dropped, so "Volumen=5" followed by setting "volumen" to "7" gives
                        ' "volumen=7".
                        If pAct <> "" Then escritor.WriteLine(nAct & "=" & pAct)
                    End If
                Catch ex As Exception
                End Try
                i += 1
            Loop
            If Not guardado Then
                If PARAMETROS <> "" Then escritor.WriteLine(NOMBRE & "=" & PARAMETROS)
            End If
            escritor.Close()
        Catch ex As Exception

        End Try
    End Sub
    '
    'VERIFICACION DEL SOFTWARE
    '
    Public Shared Sub MostrarAvisoNoRegistrado()
        ' Shows the fixed notice that this option is not available in the unregistered version.
        mybox(3, idioma.traducir("ATENCIÓN", False), _
              idioma.traducir("Esta opción NO esta disponible en la versión no registrada.", False))
    End Sub
    ''' <summary>
    ''' On Windows NT asks the system to trim the process working set, either every time when no
    ''' threshold is given or only when the virtual memory size in megabytes reaches the threshold.
    ''' </summary>
    Public Shared Sub LiberarMemoria(Optional ByVal MayorQueEstaCantidad As Long = -1)

        Dim PARAR As Boolean = False
        Try
            If System.Environment.OSVersion.Platform = PlatformID.Win32NT Then
                If Not PARAR Then
                    Dim ParaLiberar As Process = Process.GetCurrentProcess()
                    Dim cantMem As Integer = ParaLiberar.VirtualMemorySize
                    ' "/" divides as floating point and the result is rounded back into the
                    ' Integer, so 314572800 bytes becomes 300.
                    cantMem = cantMem / 1024 / 1024
                    If MayorQueEstaCantidad = -1 Then
                        Dim currentproc As Process = Process.GetCurrentProcess()
                        ' Passing -1 for both sizes asks Windows to remove as many pages as
                        ' possible from the working set.
                        SetProcessWorkingSetSize(currentproc.Handle, -1, -1)
                    Else
                        Dim currentproc As Process = Process.GetCurrentProcess()
                        ' With a threshold of 200, a process at 300 MB is trimmed, while one at
                        ' 150 MB is left alone.
                        If cantMem >= MayorQueEstaCantidad Then
                            SetProcessWorkingSetSize(currentproc.Handle, -1, -1)
                        End If
                    End If
                End If

            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Downloads the published version text and compares it with VERSION_ACTUAL: a higher number
    ''' offers to open the download page, and otherwise messages appear only when avisar is set.
    ''' </summary>
    Public Shared Function buscarActualizaciones(ByVal avisar As Boolean) As Boolean
        If My.Computer.Network.IsAvailable Then
            Try
                Dim version As String = ""
                Dim requestUPV As System.Net.WebRequest = System.Net.WebRequest.Create("http://www.lanrofen.example/conexion/prometeo.html")
                Dim responseUPV As System.Net.WebResponse = requestUPV.GetResponse()
                Dim streamUPV As New StreamReader(responseUPV.GetResponseStream())
                version = streamUPV.ReadToEnd()
                streamUPV.Close()
                ' The downloaded text is converted to a number for the comparison; a reply that is
                ' not numeric throws and ends up in the Catch below.
                If version > VERSION_ACTUAL Then
                    If mybox(4, "NUEVA VERSIÓN", "Hay una nueva versión disponible" & vbCr & vbCr & "¿Quieres descargarla?") Then
                        abrirRuta("http://www.lanrofen.example/programas/prometeo/")
                    End If
                ElseIf version = 1.2 Then
                    If avisar Then mybox(Msg.information, "AVISO", "No hay nuevas versiones.")
                Else
                    If avisar Then mybox(3, "AVISO", "No hay nuevas versiones.")
                End If
            Catch ex As Exception
                If avisar Then mybox(Msg.err, "ERROR", "Se ha producido un error al intentar contactar con el servidor oficial.")
            End Try
        Else
            If avisar Then mybox(Msg.err, "ERROR", "No hay conexión a la red.")
        End If
    End Function
    ''' <summary>
    ''' Fills the three flags with whether a shortcut named ID_PROGRAMA exists in Startup, the Quick
    ''' Launch folder and the desktop; it returns False without touching them when the shell interop
    ''' assembly is absent or a check throws.
    ''' </summary>
    Public Shared Function shortcuts_Verificar(ByRef desktop As Boolean, ByRef fast As Boolean, ByRef windows As Boolean) As Boolean
        If Not My.Computer.FileSystem.FileExists(d_programa & "Interop.IWshRuntimeLibrary.dll") Then Return False
        Try
            ' The pause flag stays raised while the three checks run, so shortcut updates
            ' triggered meanwhile do nothing.
            shortcuts_pausarVerificacion = True
            Dim f As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\Microsoft\Internet Explorer\Quick Launch"
            windows = ShellLinks.LINK.Exists(Environment.SpecialFolder.Startup, ID_PROGRAMA)
            fast = ShellLinks.LINK.Exists(f, ID_PROGRAMA)
            desktop = ShellLinks.LINK.Exists(Environment.SpecialFolder.DesktopDirectory, ID_PROGRAMA)
            shortcuts_pausarVerificacion = False
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    Public Shared Sub shortcuts_InicioWin(ByVal estado As Boolean)
        Try
            If shortcuts_pausarVerificacion Then Exit Sub
            ' The startup shortcut is the only one created with the "-win" argument; estado is
            ' passed through as the requested on/off state.
            ShellLinks.LINK.Update(Environment.SpecialFolder.Startup, Application.ExecutablePath, ID_PROGRAMA, estado, "-win")
        Catch ex As Exception

            MostrarExcepcion(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Updates the shortcut in the per-user Quick Launch folder under Application Data, with no
    ''' extra arguments.
    ''' </summary>
    Public Shared Sub shortcuts_InicioRapido(ByVal estado As Boolean)
        Try
            If shortcuts_pausarVerificacion Then Exit Sub
            Dim f As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\Microsoft\Internet Explorer\Quick Launch"
            ShellLinks.LINK.Update(f, Application.ExecutablePath, ID_PROGRAMA, estado, "")
        Catch ex As Exception
            MostrarExcepcion(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Updates the desktop shortcut for the running executable, with no extra arguments.
    ''' </summary>
    Public Shared Sub shortcuts_Escritorio(ByVal estado As Boolean)
        Try
            If shortcuts_pausarVerificacion Then Exit Sub
            ShellLinks.LINK.Update(Environment.SpecialFolder.DesktopDirectory, Application.ExecutablePath, ID_PROGRAMA, estado, "")
        Catch ex As Exception

            MostrarExcepcion(ex.Message)
        End Try
    End Sub

End Class
