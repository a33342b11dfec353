#Region "Imports"

Imports System.Drawing.Drawing2D
Imports System.Management
Imports System.Data.OleDb

Imports Lybra.Button
Imports Lybra.Forms
Imports Lybra.Forms.Controls
Imports Lybra.ListBox
Imports Lybra.TabControl
Imports Lybra.TreeView
Imports Lybra.Utilities
Imports Lybra.Utilities.Loader

#End Region

#Region "BikeDesigner"
Partial Public Class BikeDesigner
	Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code"

#End Region

End Class
#End Region
