Imports System.Management
Public Class ClsLisance
    Public ClsFix As New MedkaFixed.Fixed(YeniAc)
    Public _HDDSeriNumber As String
    ''' <summary>
    ''' WMI class for physical media, created with each instance.
    ''' </summary>
    Private disk As New ManagementClass("Win32_PhysicalMedia")
End Class
