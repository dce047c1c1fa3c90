''' <summary>
''' Holds a table of Spanish source strings (iESP) and a table of loaded translation lines (iACT),
''' both as shared ArrayLists. generarArchivoIdiomaESP fills iESP with the built-in strings and
''' writes them, one per line, to languages\Castellano.ini under d_programa. cargarArchivoIdioma
''' reads such a file back into iACT line by line. So an entry's index in iACT equals its line in
''' the file, which for the generated file equals its index in iESP. traducir hands back the text it
''' is given, and cargarIdiomaArch only tests that a file can be read.
''' </summary>
Public Class idioma
    ''' <summary>
    ''' Filled only through add, so it holds no duplicate or empty entries. Each string's index is
    ''' fixed by where it first appears in cargarIdiomaDef.
    ''' </summary>
    Public Shared iESP As New ArrayList
    ''' <summary>
    ''' Emptied at the start of each cargarArchivoIdioma call, so after a failed load it is empty or
    ''' only partly filled.
    ''' </summary>
    Public Shared iACT As New ArrayList

    ''' <summary>
    ''' Returns strBuscada at once, as passed. Callers get back the Spanish literal they supplied,
    ''' the ByRef argument is not reassigned, and normalizar changes nothing.
    ''' </summary>
    Public Shared Function traducir(ByRef strBuscada As String, Optional ByVal normalizar As Boolean = False) As String
        Return strBuscada

        Try
            Dim i As Integer = Nothing
            Dim act, esp As String
            While i < iESP.Count
                act = strBuscada.ToLower
                esp = iESP.Item(i).ToString.ToLower
                If act = esp Then
                    traducir = iACT.Item(i).ToString
                    Exit While
                End If
                i += 1
            End While

            strBuscada = traducir
            If normalizar = True Then strBuscada = Sistema.normalizar(strBuscada)
        Catch ex As Exception
        End Try
        Return strBuscada
    End Function

    Public Shared Sub generarArchivoIdiomaESP()
        ' cargarIdiomaDef must run first. It fills iESP only when the list is empty, so repeated
        ' calls write the same table.
        cargarIdiomaDef()
        generarArchivoIdioma(iESP, "Castellano")
    End Sub
    Private Shared Sub generarArchivoIdioma(ByVal idioma As ArrayList, ByVal nombreIdioma As String)
        Try
            ' Paths are joined by concatenation, so the file is written to
            ' d_programa\languages\<name>.ini. CreateDirectory does nothing if the folder already
            ' exists.
            Dim dir As String = d_programa & "\languages\"
            Dim ruta As String = dir & nombreIdioma & ".ini"
            My.Computer.FileSystem.CreateDirectory(dir)
            Dim count As Integer = 0
            ' Append is False, so an existing file is overwritten. The text is written in
            ' Encoding.Default, the same encoding cargarArchivoIdioma falls back to when a file
            ' has no byte-order mark.
            Dim ir As New IO.StreamWriter(ruta, False, System.Text.Encoding.Default)
            ' Writes one entry per line in list order. The line index is what pairs a file line
            ' with its source string, so an entry containing a line break would shift every later
            ' line.
            While count < idioma.Count
                ir.WriteLine(idioma.Item(count).ToString)
                count += 1
            End While
            ir.Close()
        Catch ex As Exception
        End Try
    End Sub
    Public Shared Sub cargarArchivoIdioma(ByVal nombreIdioma As String)
        Try
            Dim dir As String = d_programa & "\languages\"
            Dim ruta As String = dir & nombreIdioma & ".ini"
            ' Creating the folder first means a missing folder ends up existing, even though
            ' opening a missing file below still fails.
            My.Computer.FileSystem.CreateDirectory(dir)

            ' Cleared before the file is opened, so a missing or unreadable file leaves iACT empty
            ' instead of holding the previous language.
            iACT.Clear()
            Dim count As Integer = 0
            ' The final True lets a byte-order mark override Encoding.Default, so UTF-8 or UTF-16
            ' files that start with a BOM are decoded by that mark.
            Dim or_ As New IO.StreamReader(ruta, System.Text.Encoding.Default, True)
            ' Adds every line, blank ones included, so each position in iACT stays equal to its
            ' line number in the file.
            While or_.EndOfStream = False
                iACT.Add(or_.ReadLine)
            End While
            or_.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Shared Sub add(ByVal str As String)
        ' ArrayList.Contains compares whole strings, case-sensitively. VB's <> treats Nothing as
        ' equal to "", so both Nothing and empty strings are skipped. Strings that differ only in
        ' case or in surrounding spaces count as distinct entries.
        If iESP.Contains(str) = False And str <> "" Then
            iESP.Add(str)
        End If
    End Sub
    Private Shared Sub cargarIdiomaDef(Optional ByVal forzar As Boolean = False)
        ' Fills the table only when iESP is empty, unless forzar is True, which clears and
        ' rebuilds it. With the default False, a second call does nothing.
        If iESP.Count = 0 Or forzar = True Then
            iESP.Clear()
            ' As the first entry, this is index 0 and the first line of the generated
            ' Castellano.ini.
            add("Castellano")
            add("Phoenix Productions")

            add("COPIA CORRECTA")
            add("LICENCIA CORRECTA")
            add("LICENCIA INCORRECTA")
            add("NUEVA VERSIÓN")
            add("CONECTADO")
            add("NO CONECTADO")
            add("TERMINADO")
            add("ATENCIÓN")
            add("TODOS")
            add("ERROR")
            add("AVISO")
            ' Repeats the TERMINADO added a few entries above. add drops it, so this call leaves
            ' iESP unchanged.
            add("TERMINADO")

            ' The menu labels keep their relative order here, which is also their order in the
            ' generated file.
            add("Archivo")
            add("Salir del programa..")
            add("Ver")
            add("Modo Lista")
            add("Modo Parrilla")
            add("Juegos")
            add("Ver juegos")
            add("Añadir un juego..")
            add("Programas")
            add("Ver programas")
            add("Añadir un programa..")
            add("Borrar todo")
            add("Opciones")
            add("Ver filtrado rápido")
            add("Editor de géneros")
            add("Exportar una imagen de..")
            add("Toda la colección")
            add("Solo la parte visible")
            add("Cambiar color de fondo..")
            add("Color de fondo por defecto")
            add("Ver imágenes exportadas..")
            add("Mostrar estadísticas..")
            add("Copias de seguridad")
            add("Realizar copia de seguridad..")
            add("Restaurar copia de seguridad..")
            add("Opciones avanzadas..")
            add("CiberCafé")
            add("Desactivar..")
            add("Ayuda")
            add("Acerca de..")
            add("Buscar actualizaciones..")
            add("Noticias y novedades..")
            add("Últimas imágenes añadidas..")
            add("Registrar..")
            add("Web Oficial..")
            add("Licencia de uso..")

            add("El programa ya ha sido activado en este equipo.")
            add("LÍMITE ALCANZADO")
            add("La versión NO registrada NO permite agregar más elementos, debes registrar el programa antes de continuar.")
            add("Se ha producido un error al cargar el panel de configuración.")
            add("Tiempo de Uso")
            add("Cargando el juego: ")
            add("Cargando el programa: ")
            add("Se ha producido un error al cargar la ficha del juego seleccionado.")
            add("Se ha producido un error al cargar la ficha del programa seleccionado.")

            add("¿Estas completamente seguro de que deseas eliminar todas las fichas de JUEGOS agregadas a tu colección?")
            add("¿Estas completamente seguro de que deseas eliminar todas las fichas de PROGRAMAS agregadas a tu colección?")
            ' Fragments with leading or trailing spaces are stored exactly as written, spaces
            ' included, because add compares whole strings.
            add("No se ha encontrado ningún ")
            add(" en tu colección con el género (")
            add(" en tu colección.")
            add("Se ha encontrado")
            add("Se han encontrado")

            add("Conexión establecida con el servidor.")
            add("Imposible acceder al servidor, no hay acceso a la red.")

            add("galeria_juegos")
            add("galeria_programas")

            add("No existe ningún elemento en la colección.")
            add("Al cambiar el modo de ejecución deberás reiniciar el programa.")
            add("¿Estas seguro de que deseas continuar?")
            add("Modo CiberCafé")
            add("Introduce la contraseña deseada:")
            add("La contraseña proporcionada NO es valida, por favor introduce otra.")
            add("La contraseña introducida es incorrecta.")
            add("Introduce la contraseña de administración:")
            add("¿Deseas desactivar el modo de ejecución?")
            add("Deberás reiniciar el programa.")
            add("No se ha encontrado ningún elemento que coincida con tu búsqueda.")
            add("El programa ya se encuentra en ejecución.")

            add("La resolución de pantalla actual de tu sistema (")
            add(") es inferior a la recomendada")
            add("Esto puede repercutir en una mala visualización de las ventanas, se recomienda establecer al menos la resolución (1024x768) o una superior.")
            add("AVISO DE RESOLUCIÓN MÍNIMA")
            add("Programa registrado")
            add("Programa no registrado")
            add("Cargando programa..")
            add("Se ha producido un error al cargar el programa.")

            add("Guardar gráfico..")
            add("¿Deseas cargar el directorio de exportación?")
            add("Debes indicar un nombre para el ")
            add("Debes indicar un género para el ")
            add(" actual.")
            add("Debes indicar el archivo ejecutable del ")
            add("No has seleccionado una imagen para el ")
            add("¿Deseas continuar?")
            add("Debes seleccionar una imagen para el ")
            add("Selecciona el archivo ejecutable del ")
            add("Ejecutables")
            add("Debes seleccionar un archivo ejecutable valido.")
            add("Debes seleccionar una imagen valida.")
            add("¿Deseas borrar los géneros seleccionados?")
            add("¿Deseas borrar el género seleccionado?")
            add("¿Deseas eliminar la ficha del ")
            add(" actual?")
            add("No se encuentra ningún juego de STEAM en el directorio por defecto.")
            add("El juego seleccionado no esta actualmente instalado.")
            add("El juego seleccionado tiene varios ejecutables, selecciona el archivo principal.")
            add("Debes seleccionar el archivo de ejecución del juego.")
            add("Debes seleccionar un juego antes de continuar.")

            ' First appearance of these four license strings. The identical block further down is
            ' dropped by add.
            add("Archivo de Licencia")
            add("Selecciona el archivo de licencia")
            add("Gracias por activar el programa.")
            add("El archivo de licencia seleccionado no es valido para este equipo.")


            add("El programa continua ejecutándose en segundo plano, para restaurar la ventana del programa haz doble clic en este icono.")
            add("Información")
            add("¿Deseas salir del programa?")

            add("Títulos:")
            add("Géneros:")
            add("Todos")
            add("Cargando elemento ")
            add(" de ")

            ' Both were already added in the menu group, so these two calls add nothing.
            add("Añadir un juego..")
            add("Añadir un programa..")
            add("No registrado")
            add("Sin conexión")

            add("Falta uno de los archivos de ejecución del programa.")
            add("Descarga el programa de nuevo para continuar.")
            add("Imposible acceder al servidor, no hay acceso a la red.")
            add("Se ha producido un error al realizar la operación.")
            add("Introduce la contraseña de acceso:")
            add("La contraseña introducida es incorrecta.")
            add("No se encuentra la libreria de registro en el directorio del programa.")

            add("Realizando copia de seguridad")
            add("Copia de seguridad realizada con éxito.")
            add("No es posible realizar la copia de seguridad, no se ha encontrado ningún archivo.")
            add("Se ha producido un error al realizar la copia de seguridad.")
            add("Esta opción NO esta disponible en la versión no registrada.")

            add("Hay una nueva versión disponible")
            add("¿Quieres descargarla?")
            add("No hay nuevas versiones.")
            add("Se ha producido un error al intentar contactar con el servidor oficial.")
            add("No hay conexión a la red.")
            ' add rejects the empty string, so this call puts no blank line in the generated file.
            add("")

            add("Tamaño del archivo:")
            add("Velocidad de descarga:")
            add("Operación no iniciada.")
            add("Progreso total:")
            add("Calculando..")
            add("Operación cancelada.")
            add("Operación terminada.")

            add("Bienvenido a Prometeo")
            add("Archivo de Licencia")
            add("Selecciona el archivo de licencia")
            add("Gracias por activar el programa.")
            add("El archivo de licencia seleccionado no es valido para este equipo.")

            ' Repeats the backup-in-progress string added earlier. Only the new strings in this
            ' block extend iESP.
            add("Realizando copia de seguridad")
            add("Esta operación no puede cancelarse.")
            add("Copiando archivo")
            add("Copiando directorio")
            add("Cancelar operación")
            add("Copiando archivos (")
            add("Total de la copia (")

            add("Restaurar una copia de seguridad..")
            add("Restaurar selección")
            add("Borrar selección")

            add("No hay ninguna copia de seguridad disponible.")
            add("Debes seleccionar una copia de seguridad de la lista antes de continuar.")
            add("Esta operación es irreversible.")
            add("¿Estas completamente seguro de que deseas continuar?")
            add("La copia de seguridad seleccionada esta incompleta.")
            add("Copia de seguridad restaurada con éxito.")
            add("Copia de seguridad eliminada con éxito.")

            add("Juegos almacenados: ")
            add("Programas almacenados: ")
            add("Tamaño de la selección: ")

            ' Only the Steam list title is new here. Every other string in this block was added
            ' earlier and keeps its earlier index.
            add("Lista de juegos de Steam")
            add("No se encuentra ningún juego de STEAM en el directorio por defecto.")
            add("El juego seleccionado no esta actualmente instalado.")
            add("El juego seleccionado tiene varios ejecutables, selecciona el archivo principal.")
            add("El juego seleccionado no esta actualmente instalado.")
            add("Debes seleccionar el archivo de ejecución del juego.")
            add("Debes seleccionar un juego antes de continuar.")

            ' Stored with its %1% and %2% markers as they stand, since add does not alter the
            ' text.
            add("¿ Cambiar nombre [%1%] por [%2%] ?")
            add("Cambiar nombre")
            add("Mantener nombre")

            add("Exportar una imagen..")
            add("Cargar imagen")
            add("Cargar directorio")

            add("Código de Pre-Activación")
            add("Una vez efectuado el pago, ponte en contacto con nuestro departamento de soporte técnico:")
            add("Envia este código de preactivación y una vez se verifiquen tus datos se te enviará el archivo de licencia para poder activar el programa.")
            add("Código copiado al portapapeles, utiliza 'Ctrl+V' para pegar el código y envíanoslo a nuestra dirección de soporte técnico:")

            add("Configuración del Juego")
            add("Nombre real")
            add("Género/s")
            add("Ubicación física")
            add("Imagen actual")
            add("Borrar")
            add("Editar géneros..")
            add("Borrar lista de géneros actual..")
            add("Seleccionar ubicación del archivo..")
            add("Seleccionar ubicación de la imagen..")
            add("Buscar carátula en el servidor")
            add("Eliminar ficha del juego")

            add("Prometeo - Configuración")
            add("Modo de ejecución")
            add("Modo Normal")
            ' Already present from the CiberCafé group, so this call is skipped while the entries
            ' around it are appended.
            add("Modo CiberCafé")
            add("Tiempos de uso (ejecución)")
            add("Contabilizar tiempos de uso")
            add("Comportamiento")
            add("Minimizar el programa al ejecutar un archivo.")
            add("Copia de seguridad auto. al salir del programa.")
            add("Mostrar globo informativo.")
            add("Sistema")
            add("Mostrar acceso directo en el escritorio")
            add("Mostrar acceso directo en el menú de inicio")
            add("Ejecutar el programa al inicio del sistema")
            add("Acerca de..")
            add("Imagenes disponibles")
            add("Selecciona el estilo")
            add("Vista previa")
            add("Ver vista previa")
            add("Búsqueda exacta")
            add("Buscar en el servidor:")
            add("Restaurar búsqueda")
            add("Borrar criterio")

            add("Solicitar carátula para el título actual")
            add("Seleccionar imagen")
            add("Imposible acceder al servidor, no hay acceso a la red.")
            add("Imposible acceder a los datos del servidor en este momento, por favor intentalo de nuevo más tarde.")
            add("Buscando (")
            add("Escribe un título para comenzar la búsqueda.")
            add("No se ha encontrado ningún resultado.")
            add("Se ha encontrado 1 resultado.")
            add("Se han encontrado ")
            add(" resultados.")
            add("Debes seleccionar un título antes de continuar.")
            add("La imagen seleccionada no esta disponible en este momento.")

            ' Repeats the menu label near the top of the table, so it is skipped.
            add("Editor de géneros")
            add("Nombre del género")
            add("Agregar género")
            add("Géneros disponibles")
            add("Borrar selección")
            add("Borrar todo")
            add("Recargar lista de géneros")
            add("Restaurar géneros por defecto")

            add("La lista de géneros ha sido actualizada con éxito.")
            add("Debes agregar al menos un género antes de continuar.")
            add("El género indicado no es valido.")
            add("¿Deseas recargar la lista de géneros?")
            add("NOTA: Se perderá cualquier cambio realizado.")
            add("¿Deseas restaurar la lista de géneros por defecto?")
            add("¿Deseas borrar todos los géneros?")
            add("NOTA: Los cambios no se guardarán hasta que hagas clic en 'Aceptar'.")

            add("Prometeo - Estadísticas de Uso")
            add("Mostrar lista")
            add("Expandir/Contraer")
            add("Colores aleatorios")
            add("Colores por defecto")
            add("Mostrar opciones")
            add("Generando estadísticas..")
            add("Tipo de gráfico")
            add("Max")
            add("Ampliar proporción para mejorar la visualización.")
            add("Desplazar fragmento")

            add("Radio")
            add("Radio Auto.")
            add("Transparencia")
            add("Brillo bordes")
            add("Brillo superficies")
            add("Mostrar texto..")
            add("Mostrar bordes")
            add("Tooltips")
            add("Exportar gráfico actual")
            add("Config. pregrabadas")
            add("Vistas pregrabadas")
            add("No mostrar desplazamiento")
            ' Both export strings here repeat earlier entries and are skipped.
            add("Guardar gráfico..")
            add("Imagen")
            add("¿Deseas cargar el directorio de exportación?")
            add("Juegos (Géneros)")
            add("Juegos (Horas de uso)")
            add("Programas (Horas de uso)")
            add("Juegos VS Programas")

            add("Prometeo - Registro de errores")
            add("Salir")
            add("Intentar continuar..")
            add("No hay ningún elemento disponible.")
            add("Borrar lista")
            add("¿Deseas borrar la lista de elementos recientes?")
            add("Aceptar")
            add("Cancelar")

            add("Nuevos juegos")
            add("Nuevos programas")
            ' These two calls repeat menu entries and add nothing.
            add("Añadir un juego..")
            add("Añadir un programa..")
            add("Selecciona un archivo ejecutable:")
            add("Ejecutables ")

            add("Nuevo enlace de Steam")
            add("Introduce el ID de la aplicación de Steam:")
            add("Debes indicar un identificador numérico.")

            add("Últimas imágenes añadidas..")
            add("No hay novedades")
            add("Ha sido imposible ponerse en contacto con el servidor, no hay red.")

            add("Modo Desarrollador")
            add("Contraseña de acceso")
            add("Agregar un juego nuevo..")
            add("Agregar un archivo ejecutable desde el equipo.")
            add("Agregar un juego desde la biblioteca de Steam.")
            add("Agregar un juego con un enlace de Steam.")
            add("Indica la forma para agregar el juego...")
            add("Selecciona el archivo ejecutable de Steam:")
            add("Debes seleccionar el archivo: STEAM.exe")

            add("Registro de errores")
            add("Excepción no controlada")
            add("Detalles")
            add("Fuente")
            add("Se ha producido una excepción no controlada:")

            ' A new entry, appended after the error-log strings.
            add("Deseas revisar el informe de errores ??")


            ' Every string from here to the end already appears earlier in the table, so this
            ' block leaves iESP and the generated file unchanged.
            add("Falta uno de los archivos de ejecución del programa.")
            add("Descarga el programa de nuevo para continuar.")
            add("Imposible acceder al servidor, no hay acceso a la red.")
            add("Se ha producido un error al realizar la operación.")
            add("Modo Desarrollador")
            add("Introduce la contraseña de acceso:")
            add("La contraseña introducida es incorrecta.")
            add("No se encuentra la libreria de registro en el directorio del programa.")

            add("Copia de seguridad realizada con éxito.")
            add("No es posible realizar la copia de seguridad, no se ha encontrado ningún archivo.")
            add("Se ha producido un error al realizar la copia de seguridad.")
            add("Esta opción NO esta disponible en la versión no registrada.")

            add("NUEVA VERSIÓN")
            add("Hay una nueva versión disponible")
            add("¿Quieres descargarla?")
            add("No hay nuevas versiones.")
            add("Se ha producido un error al intentar contactar con el servidor oficial.")
            add("No hay conexión a la red.")

        End If
    End Sub

    ''' <summary>
    ''' An instance method on a class whose other members are Shared, so calling it needs an idioma
    ''' instance. It reads the file to the end and discards each line. It reaches cargarIdiomaDef
    ''' only when opening or reading throws, so on success neither table changes.
    ''' </summary>
    Public Sub cargarIdiomaArch(ByVal id As String) '-> desactivado.
        Dim fp As String = d_programa & "\languages\" & id & ".ini"
        Dim cargado As Boolean = Nothing
        Try
            Dim sr As New IO.StreamReader(fp, System.Text.Encoding.Default, True)
            While sr.EndOfStream = False
                sr.ReadLine()
            End While
            sr.Close()
            cargado = True
        Catch ex As Exception
            ' This fallback builds the default table only if iESP is still empty.
            cargarIdiomaDef()
            cargado = False
        End Try
    End Sub

End Class
