''' <summary>
''' Declares a public class with no members, fields or behaviour.
''' </summary>
Public Class Softwares_para_segurança_média

End Class
