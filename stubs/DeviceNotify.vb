' Stand-in for the device-notification component that FrmMain declares; no member of it is called.
Namespace Global
    Public Class DeviceNotify
        Inherits System.ComponentModel.Component
    End Class
End Namespace
