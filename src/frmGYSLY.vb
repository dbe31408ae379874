''' <summary>
''' Declares an empty Friend class with no members, fields or behaviour.
''' </summary>
Friend Class frmGYSLY

End Class
