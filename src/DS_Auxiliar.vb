''' <summary>
''' Data set behind the permit form's combos and last-ports grid. Its tables and columns are read
''' from DS_Auxiliar.xsd, embedded in the program; the catalogs are loaded with ReadXml.
''' </summary>
Public Class DS_Auxiliar
    Inherits DataSet

    Public ReadOnly PUERTOS, MUELLES, PAISES, BUQUES, TIPOS_BUQUES, EMP_REMOLCADORES, ULTIMOSPUERTOS As DataTable

    Public Sub New()
        ReadXmlSchema(GetType(DS_Auxiliar).Assembly.GetManifestResourceStream("CapitaniaPermisoEntrada.DS_Auxiliar.xsd"))
        PUERTOS = Tables("PUERTOS")
        MUELLES = Tables("MUELLES")
        PAISES = Tables("PAISES")
        BUQUES = Tables("BUQUES")
        TIPOS_BUQUES = Tables("TIPOS_BUQUES")
        EMP_REMOLCADORES = Tables("EMP_REMOLCADORES")
        ULTIMOSPUERTOS = Tables("ULTIMOSPUERTOS")
    End Sub
End Class

Public Module DS_AuxiliarFilas
    ''' <summary>
    ''' Adds a last port (name, arrival date and port code) to DS_Auxiliar's ULTIMOSPUERTOS table.
    ''' </summary>
    <System.Runtime.CompilerServices.Extension()>
    Public Sub AddULTIMOSPUERTOSRow(ByVal ULTIMOSPUERTOS As DataTable, ByVal puerto As String, ByVal fecha As Date, ByVal nidpuerto As String)
        ULTIMOSPUERTOS.Rows.Add(puerto, fecha, nidpuerto)
    End Sub
End Module
