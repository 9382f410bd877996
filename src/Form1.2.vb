#Region " Imports "

Imports System.IO 'Input-output namespace from I/O
Imports System.Xml 'XML namespace
Imports System.Data 'Database namespace
Imports System.Net.Sockets
Imports System.Threading
Imports System.Windows.Forms.AxHost
Imports WMPLib

#End Region

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

End Class
