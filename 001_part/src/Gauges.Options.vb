Option Strict Off
Option Explicit On
Imports System.Drawing.Imaging
Imports Steware.Wincontrol.Gauges
Partial Public Class Gauges
	Inherits System.Windows.Forms.Form
End Class
