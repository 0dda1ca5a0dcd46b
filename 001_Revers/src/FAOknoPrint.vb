<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FAOknoPrint
    Inherits System.Windows.Forms.Form

    '============================================= ФОРМЫ

    'Требуется конструктору форм Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' This field is declared Public and without WithEvents, unlike the others. No Handles clause
    ''' can bind to this ToolTip's events, and code in other assemblies can read or replace it.
    ''' </summary>
    Public ToolTip1 As System.Windows.Forms.ToolTip

    ''' <summary>
    ''' Rectangle is a structure, so this field starts as Rectangle.Empty. Reading it into another
    ''' variable makes a copy, so any change must be written back to this field.
    ''' </summary>
    Dim dragRect As Rectangle
End Class
