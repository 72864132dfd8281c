''' <summary>
''' Declares the about window's form class, which adds no members here.
''' </summary>
Public Class frm_about

End Class
