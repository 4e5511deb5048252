''' <summary>
''' INTERFACE for Export Method
''' </summary>
''' <remarks></remarks>
Public Interface InterfaceExportableGrid
    ''' <summary>
    ''' Implemented by grids that can export their contents.
    ''' </summary>
    Sub Export(ByVal sender As Object)
End Interface


''' <summary>
''' INTERFACE for Print Method
''' </summary>
''' <remarks></remarks>
Public Interface InterfacePrintable
    ''' <summary>
    ''' Implemented by views that can print themselves.
    ''' </summary>
    Sub Print(ByVal sender As Object)
End Interface
