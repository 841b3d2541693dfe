' Declares the designer-generated half of a partial Windows Forms form class, holding its
' components container and a single tab page field.
Option Strict Off
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmUTRConfig
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private TabRede As System.Windows.Forms.TabPage
#End Region

End Class
