Imports System.IO.IsolatedStorage
Imports Microsoft.VisualBasic
Imports System.Drawing
Imports System.Windows.Forms

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows 窗体设计器生成的代码 "

    ''' <summary>
    ''' WithEvents lets Handles clauses attach; reassigning the field moves handlers over.
    ''' </summary>
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem

#End Region

End Class
