' Stand-in for WMI's System.Management, which Mono cannot query: only what splash.vb uses.
' "Win32_LogicalDisk" is answered from this machine's drives (System.IO.DriveInfo); any other
' query finds nothing.
Namespace System.Management

    Public Class ManagementObjectSearcher
        Private ReadOnly requete As String

        Public Sub New(ByVal queryString As String)
            requete = queryString
        End Sub

        Public Function [Get]() As List(Of ManagementObject)
            Dim disques As New List(Of ManagementObject)
            If InStr(requete, "Win32_LogicalDisk", CompareMethod.Text) = 0 Then Return disques
            For Each d As IO.DriveInfo In IO.DriveInfo.GetDrives()
                disques.Add(New ManagementObject(d))
            Next
            Return disques
        End Function
    End Class

    Public Class ManagementObject
        Private ReadOnly proprietes As New Dictionary(Of String, Object)

        Friend Sub New(ByVal d As IO.DriveInfo)
            ' WMI's DriveType numbers are those of IO.DriveType: 2 removable, 3 fixed.
            proprietes("DeviceID") = d.Name.TrimEnd("\"c)
            proprietes("DriveType") = CInt(d.DriveType)
            proprietes("VolumeSerialNumber") = NumeroDeSerie(d)
        End Sub

        Default Public ReadOnly Property Item(ByVal propertyName As String) As Object
            Get
                Return proprietes(propertyName)
            End Get
        End Property

        ' Eight hex digits worked out (FNV-1a) from the volume's name, file system and size, so the
        ' same volume gives the same serial from run to run.
        Private Shared Function NumeroDeSerie(ByVal d As IO.DriveInfo) As String
            Dim volume As String = d.Name
            Try
                volume &= "|" & d.DriveFormat & "|" & d.TotalSize
            Catch ex As Exception
            End Try
            Dim h As UInteger = 2166136261UI
            For Each c As Char In volume
                h = CUInt((CULng(h Xor CUInt(AscW(c))) * 16777619UL) And &HFFFFFFFFUL)
            Next
            Return h.ToString("X8")
        End Function
    End Class
End Namespace
