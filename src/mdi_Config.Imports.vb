Imports System.Threading
Imports System.Net.Sockets
Imports DevComponents
Imports DevComponents.DotNetBar
Imports DevComponents.Editors
Imports DevComponents.AdvTree
Imports System.Math
Imports System.Globalization.NumberFormatInfo
Imports System.Threading.Thread
Imports System.Drawing.Color
Imports Microsoft.VisualBasic.FileIO

Partial Public Class mdi_Config
    Inherits System.Windows.Forms.Form
End Class
