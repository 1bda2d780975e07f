Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class mainMenu
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each field here is declared WithEvents, so any handler that names it in a Handles clause is
    ''' attached to whatever instance the field currently holds; assigning a different instance
    ''' moves those handlers to the new object, and while the field is Nothing no such handler can
    ''' fire.
    ''' </summary>
    Friend WithEvents BarSubItem14 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarSubItem15 As DevExpress.XtraBars.BarSubItem
    ''' <summary>
    ''' A BarButtonItem raises ItemClick when the user picks it, and the action taken comes entirely
    ''' from whichever handler is wired to that field, so read the handler rather than the field
    ''' name to learn what a click does.
    ''' </summary>
    Friend WithEvents mnuCALENDAR As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAPR00 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTR02 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTR01 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTR01A As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTICKER As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTR12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTR35 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCOST12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTR22C As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuRER02 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuRER04 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPSF04 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPSF05 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPSR02 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPSR03 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A BarSubItem acts as a submenu container that opens a list of linked items instead of
    ''' performing an action itself, so a button shows up under one only after it is added to that
    ''' sub item's links.
    ''' </summary>
    Friend WithEvents BarSubItem16 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuPSP01B As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPSR15 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPSR16 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPSR17 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem17 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarSubItem18 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarSubItem19 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarSubItem20 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarSubItem21 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem19 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPSP02 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPSP08 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPSR11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPSR12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPSR12B As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPSR19 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem30 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPSP07 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPSR13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPSR14A As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTR09_1 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' The digit in a name like this carries no ordering; where an item appears in a menu comes
    ''' from its link position in the containing sub item or bar.
    ''' </summary>
    Friend WithEvents BarSubItem1 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuSTR54 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPSR28A As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPSR28B As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTP00 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPSAP As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem3 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuAPR07 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAPR16A As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAPR17 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAPR26 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAPR03 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAPR04 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAPR05 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAPR06 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAPR07B As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAPR08 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAPR09 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAPR09A As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAPR19 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPSP02A As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuBEGIN As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTP11_1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTR01B As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAPR11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAPR08B As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAPR03_1 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A BarStaticItem is mainly used to display a caption in a bar, and the text the user sees is
    ''' whatever its Caption property holds at the time.
    ''' </summary>
    Friend WithEvents BarStaticItem8 As DevExpress.XtraBars.BarStaticItem
    ''' <summary>
    ''' The version label is a static item like the others in the status bar. It shows only what
    ''' code writes into its caption.
    ''' </summary>
    Friend WithEvents barLblversion As DevExpress.XtraBars.BarStaticItem
    ''' <summary>
    ''' Because these fields are Friend, other code in the same assembly can read them or assign new
    ''' instances to them; replacing an instance changes which object the Handles handlers listen
    ''' to, so such assignments need care.
    ''' </summary>
    Friend WithEvents mnuSTR25A As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAPD05 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAPR27B As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' Since mainMenu is a Partial class, these declarations merge with every other part of
    ''' mainMenu into one type, so each field name must be unique across all of those parts.
    ''' </summary>
    Friend WithEvents mnuAPR16B As DevExpress.XtraBars.BarButtonItem

End Class
