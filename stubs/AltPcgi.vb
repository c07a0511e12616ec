' Stand-in for AltPcgi, the outside licence library that FRMConnect.RegistrationCheck asks.
' It always refuses: the state is "not registered, no demo days or uses left", an activation code
' never registers, and a licence can't be removed. Site and machine codes come from this computer's name.
Namespace Global
    Public Class AltPcgi
        Public Shared Function GetInterfaceData(ByRef data As Global.TempScan.FRMConnect.PCG_INTERFACE_STRUCT) As Integer
            Dim code As Integer = Environment.MachineName.GetHashCode()
            data.PCGI_ApplicationStatus = 0
            data.PCGI_LockedState = 1
            data.PCGI_ActivationCode = ""
            data.PCGI_SiteCode = code And &H7FFFFFFF
            data.PCGI_MachineID01 = code And &HFFFF
            data.PCGI_MachineID02 = (code >> 16) And &HFFFF
            data.PCGI_MachineID03 = Environment.ProcessorCount
            data.PCGI_MachineID04 = Environment.UserName.Length
            data.PCGI_DemoDaysLeft = 0
            data.PCGI_DemoUsesLeft = 0
            data.PCGI_Features = New Byte(15) {}
            Return 0
        End Function

        Public Shared Sub UnlockApplication(code As String)
        End Sub

        Public Shared Function RemoveLicense() As String
            Return ""
        End Function
    End Class
End Namespace
