Option Explicit On
Imports System.Timers
Imports System.Math
Imports System.ComponentModel.Design
Imports Microsoft.Win32
Imports Microsoft.VisualBasic
Imports System.Windows.Forms
Imports System.Drawing
Imports System.Threading.Thread
Imports System.Drawing.Color
Imports System.Reflection


Partial Module CodeAlg

#Region " Полезные объекты в виде подключаемых модулей "

#End Region

End Module
