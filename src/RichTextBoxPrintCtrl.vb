Namespace RichTextBoxPrintCtrl

    ''' <summary>
    ''' Zone de texte enrichi du ReportReader destinée à l'impression (les pages sont dessinées par
    ''' PrintDocument1 et PrintDocument2).
    ''' </summary>
    Public Class RichTextBoxPrintCtrl
        Inherits System.Windows.Forms.RichTextBox
    End Class

End Namespace
