' Plain data holder with one public string field and no behavior.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization


Public Class PrinterOptions3Values

    ''' <summary>
    ''' Defaults to Nothing until a caller assigns it.
    ''' </summary>
    Public _printerColorMode As String

End Class
