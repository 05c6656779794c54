''' <summary>
''' Program-wide connection values. MainForm_Shown takes the data source and catalog from the
''' mirror control's defaults, passes all four to Connect, and afterwards publishes the control's
''' connection string here for the viewer forms.
''' </summary>
Module globals
    ' Username and Password stay empty: Connect then uses its own defaults.
    Public gblDataSource As String = String.Empty
    Public gblInitialCatalog As String = String.Empty
    Public gblUsername As String = String.Empty
    Public gblPassword As String = String.Empty
    Public gblConnectionString As String = String.Empty
End Module
