''' <summary>
''' Placeholder for the EDIT DATA window. Its button is disabled in the designer (未実装), so
''' this is a plain, empty Form that only lets the build complete.
''' </summary>
Public Class form2
    Inherits System.Windows.Forms.Form

End Class
