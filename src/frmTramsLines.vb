''' <summary>
''' Public class whose body here declares no fields, members or methods.
''' </summary>
Public Class frmTramsLines

End Class
