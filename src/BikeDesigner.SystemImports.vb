Imports System
Imports System.Data.SqlTypes.SqlString
Imports System.Math
Imports System.Drawing.Graphics
Imports System.Resources


Partial Public Class BikeDesigner
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

End Class
