Option Strict On
Option Explicit On

Namespace App.Console
    Partial Friend Class ConsoleHost
        Inherits Microsoft.VisualBasic.ApplicationServices.ConsoleApplicationBase

    End Class

End Namespace
