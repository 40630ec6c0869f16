' Stand-in for Managed DirectX's Microsoft.DirectX.DirectSound, which runs on Windows only. It
' holds just what the games call: a sound device that is created and given its cooperative level.
' The games play their sounds through GlobalRoutines, not through this device.
Namespace Microsoft.DirectX.DirectSound
    Public Enum CooperativeLevel
        Normal = 1
    End Enum

    Public Class Device
        Private mOwner As System.Windows.Forms.Control
        Private mLevel As CooperativeLevel

        Public Sub SetCooperativeLevel(ByVal owner As System.Windows.Forms.Control, ByVal level As CooperativeLevel)
            If owner Is Nothing Then Throw New System.ArgumentNullException("owner")
            mOwner = owner
            mLevel = level
        End Sub
    End Class
End Namespace
