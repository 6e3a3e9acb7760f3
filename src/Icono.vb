''' <summary>
''' Iconos de ventana y pequeñas imágenes de guardar, salir, eliminar y listado, tomados de la carpeta del programa.
''' </summary>
Module Icono
    Sub SubIconVentana(ByVal Ventana As Form, ByVal Nombre As String)
        Ventana.Icon = New Icon(Application.StartupPath & "\" & Nombre & ".ico")
    End Sub

    Sub SubIconGenerico(ByVal Imagen As PictureBox, ByVal Nombre As String)
        Imagen.Image = New Icon(Application.StartupPath & "\" & Nombre & ".ico", 32, 32).ToBitmap
    End Sub

    Sub SubIconGuarDat(ByVal Imagen As PictureBox)
        SubIconGenerico(Imagen, "GuarDat")
    End Sub

    Sub SubIconSalir(ByVal Imagen As PictureBox)
        SubIconGenerico(Imagen, "Salir")
    End Sub

    Sub SubIconEliminar(ByVal Imagen As PictureBox)
        SubIconGenerico(Imagen, "Eliminar")
    End Sub

    Sub SubIconListado(ByVal Imagen As PictureBox)
        SubIconGenerico(Imagen, "Listado")
    End Sub
End Module
