Imports System.Security.Cryptography
Imports System.Threading.Thread
Imports AxShockwaveFlashObjects
Imports System.Globalization.CultureInfo

Partial Public Class collage
    Inherits System.Windows.Forms.Form

End Class
