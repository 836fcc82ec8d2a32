' Stand-in for the DataGridView of Excel's Office tools (Microsoft.Office.Tools.Excel.Controls),
' which needs Excel: here it is a Windows Forms DataGridView and nothing more.
Namespace Microsoft.Office.Tools.Excel.Controls

    Public Class DataGridView
        Inherits System.Windows.Forms.DataGridView
    End Class

End Namespace
