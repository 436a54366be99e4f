''' <summary>
''' Partial of the designer file, which declares every control and its default text.
''' </summary>
Public Class adv_parameters

End Class
