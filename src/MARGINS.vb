''' <summary>
''' The margins that DwmExtendFrameIntoClientArea takes: left, right, top and bottom, in that order.
''' </summary>
<Runtime.InteropServices.StructLayout(Runtime.InteropServices.LayoutKind.Sequential)>
Public Structure MARGINS
    Public Sinistra As Integer
    Public Destra As Integer
    Public Su As Integer
    Public Giu As Integer
End Structure
