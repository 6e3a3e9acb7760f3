''' <summary>
''' Holds the program's shared string constants: short codes and labels compared with stored or
''' entered text, separator and rule lines for printed output, and user message texts. Many of the
''' messages are fragments that callers join with names, values or error text. As Public Const
''' members of a Module, they can be used anywhere in the project without qualification, and their
''' values are fixed at compile time. The module holds no state and needs no call order. Its only
''' coupling is textual: some messages quote another constant's value word for word.
''' </summary>
Module Comentario
#Region "Comentarios generales"
    Public Const No As String = "No"
    ''' <summary>
    ''' Si contains an accented character, so any value compared with it has to match exactly,
    ''' accent included.
    ''' </summary>
    Public Const Si As String = "Sí"
    ''' <summary>
    ''' Each of these six codes has a value identical to its own name. Changing a value changes what
    ''' a comparison against stored text must find.
    ''' </summary>
    Public Const FH As String = "FH"
    Public Const FM As String = "FM"
    Public Const FF As String = "FF"
    Public Const FA As String = "FA"
    Public Const FD As String = "FD"
    Public Const FI As String = "FI"
    ''' <summary>
    ''' The long labels follow the same rule: the value equals the name. FMHorario is also quoted
    ''' inside CmtFMHorario, so renaming it means editing that message too.
    ''' </summary>
    Public Const FHorario As String = "FHorario"
    Public Const FMHorario As String = "FMHorario"
    Public Const FFijo As String = "FFijo"
    Public Const FAdicional As String = "FAdicional"
    Public Const FDeductivo As String = "FDeductivo"
    Public Const FInvisible As String = "FInvisible"
    ''' <summary>
    ''' These values reappear inside the quoted "estado ..." wording of CmtDemo, CmtContacto,
    ''' CmtLSueldoDemo and CmtLSueldoDemoFueraFecha, so the messages must be kept in step with them.
    ''' </summary>
    Public Const Demo As String = "Demo"
    Public Const Profesional As String = "Profesional"
    ''' <summary>
    ''' The same text is quoted in CmtErrorRedondeo, which tells the user the name is taken, so both
    ''' must change together.
    ''' </summary>
    Public Const AjusteRedondeo As String = "Ajuste redondeo"
    ''' <summary>
    ''' Unlike the codes above, these values differ from their names. For example, Mensual compares
    ''' as "MM", not "Mensual".
    ''' </summary>
    Public Const Primera As String = "PP"
    Public Const Segunda As String = "SS"
    Public Const Mensual As String = "MM"
    Public Const SinCentroCosto As String = "Sin Centro de costos"
    ''' <summary>
    ''' Pads a hyphen with two spaces on each side, so "A" &amp; Separador &amp; "B" gives "A  -
    ''' B".
    ''' </summary>
    Public Const Separador As String = "  -  "
    ''' <summary>
    ''' The rule lines have different lengths. The Corta and CortaLarga variants begin with spaces
    ''' that indent the rule in fixed-width printing, so trimming them would shift the printed
    ''' layout.
    ''' </summary>
    Public Const LineaImpresion As String = "_______________________________________________________________________________________________________________"
    Public Const LineaImpresion2 As String = "_________________________________________________________________________________________________"
    Public Const LineaImpresionCorta As String = "           ____________________________________________________________________________"
    Public Const LineaImpresionCortaLarga As String = "    _____________________________________________________________________________________________"
#End Region

#Region "Comentarios de errores"
    ''' <summary>
    ''' Starts with spaces and ends with "Error : ", so it reads as a phrase placed after an
    ''' equation's text and before an error description.
    ''' </summary>
    Public Const CmtSimplificar As String = "   genera un error de anidación. Pruebe simplificando la ecuación.  Error : "
    Public Const CmtFMHorario As String = "Solo puede insertar ecuaciones en ""Exp. multiplicador"" en conceptos FMHorario."
    Public Const CmtClickDerechoGrilla As String = "Con clic derecho del mouse guarda el concepto seleccionado"
    Public Const CmtNoGuardado As String = "Realizó cambios en datos que no guardó en las BDs. ¿Desea guardar los cambios de los datos en las BDs?"
    ''' <summary>
    ''' The leading space lets this text follow another string directly without running into it.
    ''' </summary>
    Public Const CmtErrorExportacion As String = " No es posible realizar la exportación. ¿Desea anular la salida del formulario para solucionar el problema?"
    Public Const CmtPreguntaElim As String = "?"
    Public Const CmtDatosGuardados As String = "Los datos se guardaron en las BDs."
    Public Const CmtDatosModificados As String = "Las modificaciones de los datos se guardaron en las BDs."
    ''' <summary>
    ''' Ends with "para ", and the lowercase phrases CmtEditarEcuacion and CmtSalirVentana complete
    ''' it, e.g. "Presione aquí para editar la ecuación seleccionada".
    ''' </summary>
    Public Const CmtPresione As String = "Presione aquí para "
    Public Const CmtSeleccionConcepto As String = "Antes debe seleccionar un concepto."
    ''' <summary>
    ''' A prefix ending in a comma and a space. Texts that start in lowercase, such as
    ''' CmtLSueldoDemo, read as its continuation.
    ''' </summary>
    Public Const CmtDisculpe As String = "Disculpe, "
    Public Const CmtDemo As String = "Disculpe, en el ""estado Demo"" del software no tiene permiso en este procedimiento."
    Public Const CmtDatoRequerido As String = "Faltan datos requeridos."
    Public Const CmtEditarEcuacion As String = "editar la ecuación seleccionada"
    Public Const CmtSalirVentana As String = "salir del formulario seleccionado"
    Public Const CmtRegistrarDato As String = "Antes de salir presione aquí para salvar, en caso necesario, los datos ingresados"
    ''' <summary>
    ''' Opens a question with "¿" but has no closing mark. CmtPreguntaElim supplies the "?" after
    ''' whatever is inserted.
    ''' </summary>
    Public Const CmtEliminar As String = "¿Desea eliminar los datos "
    ''' <summary>
    ''' These three parts wrap an equation name and an employee name: CmtTNetoNoCorchete &amp;
    ''' equation &amp; CmtTNetoNoCorcheteEmpleado &amp; employee &amp; CmtTNetoNoCorcheteRazon.
    ''' Doubled quotes produce literal quote characters.
    ''' </summary>
    Public Const CmtTNetoNoCorchete As String = "La variable ""TotalNeto"" de la ecuación "
    Public Const CmtTNetoNoCorcheteEmpleado As String = " del empleado "
    Public Const CmtTNetoNoCorcheteRazon As String = " no tiene índices fecha."
    Public Const CmtLoopIndefinido As String = "La sintaxis de la ecuación no puede interpretarse.  Error : La estructura Do:Loop es indefinida."
    ''' <summary>
    ''' Ends with ": ", so a company name can be appended directly.
    ''' </summary>
    Public Const CmtTitulo As String = "LanbeRen 2010 - Sueldos y jornales  -  Empresa : "
    Public Const CmtContacto As String = ". El software se iniciará en ""estado Demo"". Para poder seguir usando LanbeRen en ""estado Profesional"" debe contactarse a:"
    ''' <summary>
    ''' Opens a quotation mark that is not closed. The appended text must carry the state and the
    ''' closing quote, e.g. CmtEstado &amp; Demo &amp; """".
    ''' </summary>
    Public Const CmtEstado As String = "Estado actual del software : ""estado "
    Public Const CmtModoPrueba As String = " modo prueba"
    Public Const CmtNoDesenlazar As String = "No es posible desenlazar el concepto "
    Public Const CmtTerminar As String = "Finalizó la valorización de datos de la liquidación de sueldos, puede proceder a la consulta e impresión de recibos de sueldos."
    Public Const CmtNoComilla As String = "No se encuentra alguna de las comillas necesarias en la ecuación "
    Public Const CmtEstadoGSueldo As String = "Si el formulario ""Compactar BDs"", no es posible ingresar al formulario ""Generación de sueldos""."
    ''' <summary>
    ''' vbNewLine is itself a constant, so the &amp; is allowed in a Const. The result spans two
    ''' lines, and the second one starts with "Error : ".
    ''' </summary>
    Public Const CmtErrorDatoCertificado As String = "No se encuentran los datos del empleado, y/o de la liquidación de sueldos seleccionada, o no tiene en liquidación del sueldos datos el empleado." & vbNewLine & "Error : "
    Public Const CmtDatosModifican As String = "ATENCION: Los datos definidos pueden modificar el funcionamiento del software. ¿Desea continuar?"
    Public Const CmtTituloMensaje As String = "TelteRix LanbeRen 2010"
    Public Const CmtEmpresasIguales As String = "Las empresas origen y destino no puede ser la misma."
    Public Const CmtTransferenciaExito As String = "La transferencia de datos se realizó con éxito."
    Public Const CmtErrorValoresSueldos As String = "Los datos generaron algún error. No es posible continuar con la valorización de datos de sueldos."
    ''' <summary>
    ''' Starts with a space in mid-sentence, so it follows the names of items and is followed by
    ''' error text.
    ''' </summary>
    Public Const CmtTransferenciaError As String = " no pudieron ser transferidos.  Error : "
    Public Const CmtErrorRedondeo As String = "El nombre de concepto ""Ajuste redondeo"" no puede ser usado, ya que lo usa el sistema."
    Public Const CmtErrorSintaxis As String = "No es válida la sintaxis de la ecuación : "
    Public Const CmtCUILCUITValido As String = "El C.U.I.L/C.U.I.T es correcto."
    Public Const CmtCUILCUITNoValido As String = "El C.U.I.L/C.U.I.T no es correcto."
    Public Const CmtCaracteres As String = "Recuerde que los caracteres permitidos son"
    Public Const CmtModifColumna As String = "Con doble clic modifica la fila seleccionada"
    Public Const CmtNoCambiarOrdenTabla As String = "La acción de ""orden de datos"" no se permite en este tipo de datos."
    Public Const CmtNoSeleccionEmpleado As String = "Antes debe seleccionar el nombre de un empleado."
    Public Const CmtNoEmpleadoConcepto As String = "Antes debe seleccionar el nombre de un Empleado y/o concepto."
    Public Const CmtLSueldoDemo As String = "en ""estado Demo"" no se actualizará el reporte. Se visualizarán los recibos de la liquidación Demo."
    Public Const CmtLSueldoDemoFueraFecha As String = "la fecha de pago y/o período de pago está fuera del rango permitido para el ""estado Profesional modo prueba"". Se visualizará el libro de la liquidación Demo."
    Public Const CmtNoActualizacion As String = "En la actualidad no hay disponibles actualizaciones de"
    Public Const CmtActualizacion As String = "En la actualidad se encuentra disponible al menos una actualización de"
    Public Const CmtConfigActualizacion As String = "Puede deshabilitar la notificación automática de nuevas actualizaciones de versión y/o software de LanbeRen 2010 en ""Configuración general""."
    Public Const CmtPreguntaActualizacion As String = "¿Desea consultar las actualizaciones disponibles en http://www.telterix.com.ar?"
    Public Const CmtActualizaciones As String = "En la actualidad se encuentran disponibles actualizaciones de software y versión de LanbeRen 2010."
    Public Const CmtNoActualizaciones As String = "No hay información disponible de nuevas actualizaciones en la actualidad.  Error : "
    Public Const CmtEstadoActualizaciones As String = "Próxima comprobación automática de actualizaciones: "
    Public Const CmtEstadoActualizaciones2 As String = "No hay comprobaciones automáticas de actualizaciones configuradas."
    Public Const CmtActualizacionDeshabilitado As String = "La estructura actual de las bases de datos no permiten verificar la información actualizada de ""comprobación de actualizaciones"". El estado de las comprobaciones de actualizaciones automáticas de versión y software es ""Deshabilitado""."
    Public Const CmtNoEditarEcuacion As String = "Para modificar el valor, presione el botón correspondiente para editar la ecuación."
    Public Const CmtTituloError As String = "Error en ecuación"
    ''' <summary>
    ''' Ends with "Expresión : ", so the offending expression can be appended.
    ''' </summary>
    Public Const CmtErrorELogico As String = "No tiene ""operadores lógicos"" la expresión condicional, o es nula. Expresión : "
    Public Const CmtGuardarDatosBtns As String = "Recuerde que los datos de ""Nuevo hijo"" y ""Enlace concepto"" se guardan con los botones individuales."
    Public Const CmtCopiarVariable As String = "Realice doble clic aquí, para insertar en la ecuación "
    Public Const CmtContrasenError As String = "La ""contraseña"" actual indicada es diferente."
#End Region

End Module
