' Declares the controls of the 查询 form: seven text boxes, three buttons, five labels and one
' DataGridView, each declared WithEvents so event handlers can bind to it with Handles clauses.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 查询
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents pf2025cTB As TextBox
    Friend WithEvents pf010cTB As TextBox
    Friend WithEvents pf1015cTB As TextBox
    Friend WithEvents pf1520cTB As TextBox
    Friend WithEvents Label77 As Label
    Friend WithEvents BfButton As Button
    Friend WithEvents HfButton As Button
    Friend WithEvents DrButton As Button
    Friend WithEvents Label78 As Label
    Friend WithEvents YwyljgDGV As DataGridView
    Friend WithEvents RcyYwTB As TextBox
    Friend WithEvents RcyPtTB As TextBox
    Friend WithEvents Label82 As Label
    Friend WithEvents RcyJzTB As TextBox
    Friend WithEvents Label80 As Label
    Friend WithEvents Label79 As Label

    ''' <summary>
    ''' Shared by the form's members, this holds 0, the Integer default, until code assigns it.
    ''' </summary>
    Private RowIndex As Integer

End Class
