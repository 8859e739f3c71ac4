' Stand-in for the controller's library Quicker: there is no controller here, so each coil
' write is shown on standard output instead of reaching the module's digital outputs.
Namespace Quicker
    Public Class UserShare
        Public Shared Sub UserSetCoil(ByVal coil As UInt16, ByVal value As Byte)
            Console.WriteLine("Coil " & coil & " = " & value)
        End Sub
    End Class
End Namespace
