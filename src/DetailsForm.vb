''' <summary>
''' Buttons are WithEvents in the designer half, so Handles clauses work here.
''' </summary>
Public Class DetailsForm

End Class
