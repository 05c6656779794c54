' Fixes COM GUIDs for SalesTaxCodeRecord and its _SalesTaxCode interface, and suppresses the
' generated class interface so COM sees only that interface.
<System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None), _
 System.Runtime.InteropServices.Guid("0035E5B9-CCF2-4a62-8B2D-D14598BE79CB")> _
Partial Public Class SalesTaxCodeRecord

<System.Runtime.InteropServices.Guid("8C592301-866B-4aa9-BACB-8C51A810FC29"), _
 System.Runtime.InteropServices.ComVisible(True)> _
Public Interface _SalesTaxCode
    <System.Runtime.InteropServices.DispId(1)> Function Initialize(ByVal pbNumber As Short) As Boolean
    <System.Runtime.InteropServices.DispId(2)> Function ClearRecord() As Short

    ''' <summary>
    ''' The DispIds skip 3 and 7. SalesTaxCode and Authority have no entry, so COM clients cannot
    ''' reach them.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(4)> Property Description() As String
    <System.Runtime.InteropServices.DispId(5)> Property GUID() As String
    <System.Runtime.InteropServices.DispId(6)> Property LastUpdateCounter() As Integer
    <System.Runtime.InteropServices.DispId(8)> Property TaxFreight() As Boolean

End Interface

End Class
