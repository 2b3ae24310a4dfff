' Declares the designer-generated part of a partial user control derived from
' UC420107M05P01V01_Base, holding a component container, two panels, a drop-down and a private
' Boolean flag.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class UC420107M05P01V01_Shohin
    Inherits UC420107M05P01V01_Base

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets other parts of this partial class attach handlers to these controls with
    ''' Handles clauses.
    ''' </summary>
    Friend WithEvents Panel38 As System.Windows.Forms.Panel
    Friend WithEvents DrpTaxRateKbn As Z01I01V01.Controls.DropDown
    Friend WithEvents Panel52 As System.Windows.Forms.Panel

    ''' <summary>
    ''' Only code in this class's partial parts can read or set this flag, since it is private.
    ''' </summary>
    Private blnChecked As Boolean

End Class
