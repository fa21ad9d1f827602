''' <summary>
''' Asks for the relatiebestandnummer before a Relaties export (KingRelaties). The OK and Cancel
''' buttons close the dialog through their DialogResult; the caller reads Answer.Text.
''' </summary>
Public Class UserQuestion
End Class
