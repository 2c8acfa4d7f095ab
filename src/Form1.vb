' Opens the designer half of a Windows Forms form, bringing in data access, PDF and report
' namespaces, and holds one untyped field.
Imports System.Data.OleDb
Imports iTextSharp
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports Microsoft.SqlServer.Server
Imports Microsoft.Reporting.WinForms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared as Object, so using it as a button needs a cast or late binding.
    ''' </summary>
    Private btnbutton2 As Object

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

End Class
