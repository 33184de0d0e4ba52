Imports System.Net.Sockets

''' <summary>
''' Controls and Dispose are declared in the designer half of Form1.
''' </summary>
Public Class Form1

End Class
