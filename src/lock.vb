''' <summary>
''' All controls and layout for this form live in the designer partial class.
''' </summary>
Public Class lock

End Class
