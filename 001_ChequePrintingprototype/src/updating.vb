''' <summary>
''' The updater's form from 002_updater, opened by the Update menu as updating.
''' </summary>
Public Class updating
    Inherits Global.updater.updater
End Class
