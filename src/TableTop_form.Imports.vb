Imports System
Imports System.Drawing
Imports System.Windows.Forms

Partial Public Class TableTop_form
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region


End Class
