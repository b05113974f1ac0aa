Option Strict Off
Option Explicit On

Imports Microsoft.Office.Interop
Imports System.Type

Partial Public Class Form1
	Inherits System.Windows.Forms.Form
End Class
