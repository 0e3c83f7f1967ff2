''' <summary>
''' Declares a public class with no members, so its instances carry no state or behavior.
''' </summary>
Public Class ph_out_emerg

End Class
