Imports System
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports System.Drawing.Imaging
Imports System.Drawing
Imports System.Windows.Forms

''' <summary>
''' Demo Test
''' </summary>
Partial Public Class AllControlsTest
	Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code"
#End Region
End Class
