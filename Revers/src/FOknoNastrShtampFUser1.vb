' Declares the controls of a Windows Forms window: several layout containers, ten numbered check
' boxes with matching text boxes suffixed X, Y, RadX and RadY, one label and one more text box.
' Because the class is Partial, these fields only hold references, and the controls are created,
' placed and wired up in other parts of the class. Every control here is Friend WithEvents. Any
' code in the assembly can reach them, and handlers bound with Handles clauses move to the new
' control whenever a field is reassigned.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FOknoNastrShtampFUser1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These are layout containers. Which controls each one hosts is set when the controls are
    ''' added to it, not by these declarations, so moving a control to another grid must be done
    ''' there.
    ''' </summary>
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    ''' <summary>
    ''' The check boxes are numbered from 10 down to 1. The number in each name pairs it with the
    ''' Text_User text boxes that carry the same number.
    ''' </summary>
    Friend WithEvents Check_User10 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_User9 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_User8 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_User7 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_User6 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_User5 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_User4 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_User3 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_User2 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_User1 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' These are the text boxes for each number. A TextBox holds only a string, so any X, Y or RadX
    ''' value read from one must be parsed before it is used as a number.
    ''' </summary>
    Friend WithEvents Text_User10RadX As System.Windows.Forms.TextBox
    Friend WithEvents Text_User10Y As System.Windows.Forms.TextBox
    Friend WithEvents Text_User10X As System.Windows.Forms.TextBox
    Friend WithEvents Text_User9RadX As System.Windows.Forms.TextBox
    Friend WithEvents Text_User9Y As System.Windows.Forms.TextBox
    Friend WithEvents Text_User9X As System.Windows.Forms.TextBox
    Friend WithEvents Text_User8RadX As System.Windows.Forms.TextBox
    Friend WithEvents Text_User8Y As System.Windows.Forms.TextBox
    Friend WithEvents Text_User8X As System.Windows.Forms.TextBox
    Friend WithEvents Text_User7RadX As System.Windows.Forms.TextBox
    Friend WithEvents Text_User7Y As System.Windows.Forms.TextBox
    Friend WithEvents Text_User7X As System.Windows.Forms.TextBox
    Friend WithEvents Text_User6RadX As System.Windows.Forms.TextBox
    Friend WithEvents Text_User6Y As System.Windows.Forms.TextBox
    Friend WithEvents Text_User6X As System.Windows.Forms.TextBox
    Friend WithEvents Text_User5RadX As System.Windows.Forms.TextBox
    Friend WithEvents Text_User5Y As System.Windows.Forms.TextBox
    Friend WithEvents Text_User5X As System.Windows.Forms.TextBox
    Friend WithEvents Text_User4RadX As System.Windows.Forms.TextBox
    Friend WithEvents Text_User4Y As System.Windows.Forms.TextBox
    Friend WithEvents Text_User4X As System.Windows.Forms.TextBox
    Friend WithEvents Text_User3RadX As System.Windows.Forms.TextBox
    Friend WithEvents Text_User3Y As System.Windows.Forms.TextBox
    Friend WithEvents Text_User3X As System.Windows.Forms.TextBox
    Friend WithEvents Text_User2RadX As System.Windows.Forms.TextBox
    Friend WithEvents Text_User2Y As System.Windows.Forms.TextBox
    Friend WithEvents Text_User2X As System.Windows.Forms.TextBox
    Friend WithEvents Text_User1RadX As System.Windows.Forms.TextBox
    Friend WithEvents Text_User1Y As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This is the only Label among these fields, so it shows text and takes no input.
    ''' </summary>
    Friend WithEvents TXT_Galochki As System.Windows.Forms.Label
    ''' <summary>
    ''' The RadY boxes are declared apart from the X, Y and RadX boxes above. Field order has no
    ''' effect on layout or tab order.
    ''' </summary>
    Friend WithEvents Text_User10RadY As System.Windows.Forms.TextBox
    Friend WithEvents Text_User9RadY As System.Windows.Forms.TextBox
    Friend WithEvents Text_User8RadY As System.Windows.Forms.TextBox
    Friend WithEvents Text_User7RadY As System.Windows.Forms.TextBox
    Friend WithEvents Text_User6RadY As System.Windows.Forms.TextBox
    Friend WithEvents Text_User5RadY As System.Windows.Forms.TextBox
    Friend WithEvents Text_User4RadY As System.Windows.Forms.TextBox
    Friend WithEvents Text_User3RadY As System.Windows.Forms.TextBox
    Friend WithEvents Text_User2RadY As System.Windows.Forms.TextBox
    Friend WithEvents Text_User1RadY As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This text box belongs to no numbered User group, so it has to be handled by its own name
    ''' rather than together with them.
    ''' </summary>
    Friend WithEvents Text_ReviziaRadY As System.Windows.Forms.TextBox
End Class
