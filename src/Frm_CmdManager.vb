<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_CmdManager
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds components created by the form designer; stays Nothing until assigned.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

End Class
