Imports System.IO

' Las pruebas comparten las variables globales del programa y sus formularios: corren de a una.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Copia las bases que arma la compilación a una carpeta nueva y apunta a ella la Ruta del programa.
''' </summary>
Module Bases
    Function Nuevas() As String
        Dim Carpeta As String = Path.Combine(Path.GetTempPath, "GalveTor" & Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(Carpeta)
        For Each Archivo As String In Directory.GetFiles(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Bases"))
            File.Copy(Archivo, Path.Combine(Carpeta, Path.GetFileName(Archivo)))
        Next
        Ruta = Carpeta
        Directorio = "\"
        Return Carpeta
    End Function
End Module
