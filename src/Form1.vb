<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend lets any code in the same assembly read or replace these fields, not only Form1.
    ''' Because each is declared WithEvents, a method in Form1 can bind to its events with a Handles
    ''' clause, and assigning a different object to the field moves those bindings from the old
    ''' object to the new one.
    ''' </summary>
    Friend WithEvents PremiumLink1ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A WithEvents field that still holds Nothing raises no events, so a Handles clause naming it
    ''' has no effect until an object is assigned.
    ''' </summary>
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents HolidaysInTheSunToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Each numbered PremiumLink1 field is its own ToolStripMenuItem; a shared name prefix does not
    ''' group them, so a click handler reacts only to the fields listed in its Handles clause.
    ''' </summary>
    Friend WithEvents PremiumLink1ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CantBuyMyLoveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PremiumLink1ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ILovedYesterdayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PremiumLink1ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GuttaRainbowsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PremiumLink1ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReflectionEternalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RevolutionsPerMinuteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The Link1 suffix numbers run out of order here (26, 27, 29, 28, 13 and so on); declaration
    ''' order has no bearing on which object a name refers to or on how handlers bind.
    ''' </summary>
    Friend WithEvents Link1ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Link2ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Link1ToolStripMenuItem26 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Link1ToolStripMenuItem27 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Link1ToolStripMenuItem29 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Link1ToolStripMenuItem28 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Link1ToolStripMenuItem13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Link1ToolStripMenuItem31 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Link1ToolStripMenuItem32 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Link1ToolStripMenuItem33 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Link1ToolStripMenuItem35 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Link1ToolStripMenuItem34 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Link1ToolStripMenuItem30 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SugarlessGirlToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PremiumLink1ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KalfinaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SeventhHeavenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PremiumLink1ToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedMoonToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PremiumLink1ToolStripMenuItem12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomLinkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' CustomLinkToolStripMenuItem and CustomLinkToolStripMenuItem1 are separate objects. A handler
    ''' attached to one does not fire for the other unless both are listed in its Handles clause.
    ''' </summary>
    Friend WithEvents CustomLinkToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Label1 is declared WithEvents like the fields above, so its events can also be handled by
    ''' name; a Label shows text and does not take keyboard focus by default.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label

    ''' <summary>
    ''' Dim at class level declares Private fields, so only Form1's own code can read or change
    ''' these. The Boolean starts False and both Integers start at 0 until code assigns them.
    ''' </summary>
    Dim drag As Boolean
    ''' <summary>
    ''' Unlike the control fields above, mousex and mousey are value-typed and not WithEvents:
    ''' assigning them copies the number and raises no event, and each Form1 instance keeps its own
    ''' pair.
    ''' </summary>
    Dim mousex As Integer
    Dim mousey As Integer
End Class
