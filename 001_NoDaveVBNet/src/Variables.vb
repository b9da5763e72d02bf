''' <summary>
''' Holds the libnodave serial handle, interface, connection and result code as shared module-level
''' state, with default MPI, rack and slot addressing, a connection flag and a 1001-byte buffer.
''' </summary>
Module Variables
    ' serial comm
    Public fds As libnodave.daveOSserialType
    Public di As libnodave.daveInterface
    Public dc As libnodave.daveConnection
    Public res As Integer
    Public buf As Byte() = New Byte(1000) {}

    Public localMPI As Integer = 0
    Public rack As Integer = 0
    Public slot As Integer = 2
    Public plcMPI As Integer = 2
    Public Connection As Boolean = False
    Public IP As String = "192.168.1.100"
End Module
