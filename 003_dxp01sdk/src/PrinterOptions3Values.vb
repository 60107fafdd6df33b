' Holds one printer color mode value as a public string field, left Nothing until assigned.
Imports System.Drawing.Printing
Imports System.Drawing.Text

Public Class PrinterOptions3Values
    Public _printerColorMode As String
End Class
