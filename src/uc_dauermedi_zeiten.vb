''' <summary>
''' Declares the public class uc_dauermedi_zeiten with an empty body.
''' </summary>
Public Class uc_dauermedi_zeiten

End Class
