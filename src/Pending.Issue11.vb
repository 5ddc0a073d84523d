' Temporary declarations so the build compiles while this issue is worked on; replaced by the real forms.
Public Class Form7
    Inherits Form
End Class
Public Class frmChangeVehicle
    Inherits Form
End Class
Public Class frmLeaseRenewalsSscheduling
    Inherits Form
End Class
Public Class Sscheduling
    Inherits Form
End Class
