Option Explicit On

Imports System
Imports System.Drawing
Imports System.Math
Imports System.Windows.Forms

Partial Public Class Sudoko
	Inherits Form

#Region " Windows Form Designer generated code "
#End Region
End Class
