' Assigns TaxAuthority a fixed COM class GUID and suppresses the generated class interface, so COM
' clients reach it only through the nested _TaxAuthority interface. That interface has its own
' GUID, and its DispIds 1 to 14 cover every public member the class implements.
<System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None), _
 System.Runtime.InteropServices.Guid("EC14746F-D20C-4e0f-B650-AC6FD9D5B008")> _
Partial Public Class TaxAuthority

<System.Runtime.InteropServices.Guid("C12A6102-BC42-42cb-A7A6-A3BF211D7F03"), _
 System.Runtime.InteropServices.ComVisible(True)> _
Public Interface _TaxAuthority
    <System.Runtime.InteropServices.DispId(1)> Function Initialize(ByVal pbNumber As Short) As Boolean
    <System.Runtime.InteropServices.DispId(2)> Function ClearRecord() As Short

    <System.Runtime.InteropServices.DispId(3)> Property AccountIndex() As Integer
    <System.Runtime.InteropServices.DispId(4)> Property GUID() As String
    <System.Runtime.InteropServices.DispId(5)> Property ID() As String
    ''' <summary>
    ''' LastModified crosses as a String; the class converts it to and from the stored date with
    ''' ToVisualDate and FromVisualDate.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(6)> Property LastModified() As String
    <System.Runtime.InteropServices.DispId(7)> Property LastUpdateCounter() As Integer
    <System.Runtime.InteropServices.DispId(8)> Property Name() As String
    ''' <summary>
    ''' DispIds 3 to 14 must keep their numbers, since late-bound callers bind by them.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(9)> Property Rate() As Double
    <System.Runtime.InteropServices.DispId(10)> Property Rate2() As Double
    <System.Runtime.InteropServices.DispId(11)> Property TaxBasis() As Integer
    <System.Runtime.InteropServices.DispId(12)> Property TaxChangeAt() As Double
    <System.Runtime.InteropServices.DispId(13)> Property TaxUsesFormula() As Boolean
    <System.Runtime.InteropServices.DispId(14)> Property VendorIndex() As Integer

End Interface

End Class
