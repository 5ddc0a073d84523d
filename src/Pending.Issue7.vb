' Temporary declarations so the build compiles while this issue is worked on; replaced by the real forms.
Public Class frmCusSe
    Inherits Form
End Class
Public Class frmCusSe1
    Inherits Form
End Class
Public Class frmEquipment
    Inherits Form
End Class
Public Class frmCLZT
    Inherits Form
End Class
Public Class frmOtherFee
    Inherits Form
End Class
Public Class frmCus
    Inherits Form
    Friend WithEvents ToolStripButton3 As New ToolStripButton
End Class
