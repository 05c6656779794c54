' Gives StatusCode a fixed COM class GUID and, through ClassInterfaceType.None, no generated class
' interface, so COM clients see it only through _StatusCode. The nested _StatusCode interface
' fixes its own GUID and a DispId for each member. Late-bound callers bind by these numbers, so
' they must stay as they are.
<System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None), _
 System.Runtime.InteropServices.Guid("7A87912D-7805-4d86-BC2A-3B454BA97BF4")> _
Partial Public Class StatusCode

<System.Runtime.InteropServices.Guid("63CBE4A4-53BB-4006-9814-826F166EF5AD"), _
 System.Runtime.InteropServices.ComVisible(True)> _
Public Interface _StatusCode
    ''' <summary>
    ''' Initialize is DispId 1 and must be called before any property, since it sets the field
    ''' offsets.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1)> Function Initialize(ByVal pbNumber As Short) As Boolean
    <System.Runtime.InteropServices.DispId(2)> Function ClearRecord() As Short

    <System.Runtime.InteropServices.DispId(3)> Property ARGBColor() As Integer
    <System.Runtime.InteropServices.DispId(4)> Property DefaultAssignee() As String
    <System.Runtime.InteropServices.DispId(5)> Property DfltAssigneeType() As Integer
    <System.Runtime.InteropServices.DispId(6)> Property DefaultSelection() As Boolean
    <System.Runtime.InteropServices.DispId(7)> Property Instructions() As String
    <System.Runtime.InteropServices.DispId(8)> Property JournalType() As Short
    <System.Runtime.InteropServices.DispId(9)> Property JournalTypeEx() As Integer
    <System.Runtime.InteropServices.DispId(10)> Property LastUpdateCounter() As Integer
    <System.Runtime.InteropServices.DispId(11)> Property RecordNumber() As Integer
    <System.Runtime.InteropServices.DispId(12)> Property Sequence() As Integer
    <System.Runtime.InteropServices.DispId(13)> Property StatusKey() As String
    <System.Runtime.InteropServices.DispId(14)> Property StatusName() As String
    <System.Runtime.InteropServices.DispId(15)> Property StatusType() As Integer

End Interface

End Class
