Imports C1.C1Pdf
Imports C1.C1Excel
Imports System.Drawing.Drawing2D

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Declarations Basisdaten"
#End Region

End Class
