Imports System.Threading
Imports System.Security
Imports System.Threading.Thread
Imports NationalInstruments
Imports NationalInstruments.NI4882
Imports Microsoft.Win32


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

End Class
