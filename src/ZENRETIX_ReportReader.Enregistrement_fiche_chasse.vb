' Declares the report window's labels, text boxes, check boxes, picture boxes and print controls,
' and saves the window's hunt record fields back into an XML file. The save method loads the whole
' file named by location_fichier_chasse and walks the children of four sections:
' Fiche_signalitique, Conditions, Description and Commentaires. It overwrites each element whose
' name it recognises with the matching control's value or the texte_temporaire variable, then
' writes the file back. Any failure is reported in a message box.
Imports AxShockwaveFlashObjects

Imports System.ComponentModel
Imports System.IO 'ajouté pour fonction binary reader et demander taille fichiers
Imports System.Xml
Imports RichTextBoxPrintCtrl
Imports System.Drawing.Text

Partial Public Class ZENRETIX_ReportReader
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets Handles clauses in other parts of this partial class attach to these
    ''' controls' events.
    ''' </summary>
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents ToolStripButton43 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBoxPrintCtrl2 As RalviLio.RichTextBoxPrintCtrl.RichTextBoxPrintCtrl
    Friend WithEvents PrintDocument2 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog2 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBoxPrint1 As RalviLio.RichTextBoxPrintCtrl.RichTextBoxPrintCtrl
    Friend WithEvents RichTextBoxPrint2 As RalviLio.RichTextBoxPrintCtrl.RichTextBoxPrintCtrl
    Friend WithEvents nom_document As System.Windows.Forms.Label
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' Updates existing elements only. An element that is missing from the file is never created,
    ''' an unrecognised element keeps its text, and if a name appears twice both copies get the same
    ''' value.
    ''' </summary>
    Sub Déclaration_enregistrement_chasse()
        Try
            Dim ma_maj_chasseur As New XmlDocument
            ' Every change stays in memory until Save, so an exception at any step before that
            ' leaves the file on disk as it was.
            ma_maj_chasseur.Load(location_fichier_chasse)
            ' Indexing DocumentElement by name returns the first child with that name, or Nothing
            ' if there is none, which throws and aborts the save. Each child is cast to
            ' XmlElement, so a comment node inside a section also aborts it. Whitespace between
            ' elements does not trigger this, because Load drops it by default.
            For Each l As XmlElement In ma_maj_chasseur.DocumentElement("Fiche_signalitique").ChildNodes
                If l.Name = "Nom" Then l.InnerText = TextBox1.Text
                If l.Name = "Prénom" Then l.InnerText = TextBox2.Text
                If l.Name = "Lieu_installation" Then l.InnerText = TextBox3.Text
                If l.Name = "Précisions_lieu" Then l.InnerText = TextBox4.Text
                If l.Name = "Date_début" Then l.InnerText = TextBox5.Text
                ' The text boxes are not in element order here: the start time comes from TextBox7
                ' and the end date from TextBox6.
                If l.Name = "Heure_début" Then l.InnerText = TextBox7.Text
                If l.Name = "Date_fin" Then l.InnerText = TextBox6.Text
                If l.Name = "Heure_fin" Then l.InnerText = TextBox8.Text
            Next
            For Each l As XmlElement In ma_maj_chasseur.DocumentElement("Conditions").ChildNodes
                If l.Name = "Température" Then l.InnerText = TextBox9.Text
                If l.Name = "Point_rosée" Then l.InnerText = TextBox10.Text
                If l.Name = "Vitesse_direction_vent" Then l.InnerText = TextBox11.Text
                If l.Name = "Pression" Then l.InnerText = TextBox12.Text
                If l.Name = "Humidité" Then l.InnerText = TextBox13.Text
            Next
            For Each l As XmlElement In ma_maj_chasseur.DocumentElement("Description").ChildNodes
                If l.Name = "Km_séparation" Then l.InnerText = TextBox14.Text
                If l.Name = "Taille" Then l.InnerText = TextBox16.Text
                ' Assigning a Boolean to InnerText converts it to text, so a ticked CheckBox1 is
                ' stored as True and an unticked one as False.
                If l.Name = "Vent" Then l.InnerText = CheckBox1.Checked
                If l.Name = "Vent_précisions" Then l.InnerText = TextBox15.Text
                If l.Name = "Pluie" Then l.InnerText = CheckBox2.Checked
                If l.Name = "Pluie_précisions" Then l.InnerText = TextBox17.Text
                If l.Name = "Grêle" Then l.InnerText = CheckBox3.Checked
                If l.Name = "Grêle_précisions" Then l.InnerText = TextBox18.Text
                If l.Name = "Tuba" Then l.InnerText = CheckBox4.Checked
                If l.Name = "Foudre" Then l.InnerText = CheckBox5.Checked
                If l.Name = "Nuages" Then l.InnerText = CheckBox6.Checked
                If l.Name = "Supercellules" Then l.InnerText = CheckBox7.Checked
            Next
            For Each l As XmlElement In ma_maj_chasseur.DocumentElement("Commentaires").ChildNodes
                ' The comment text comes from a variable rather than a control, so
                ' texte_temporaire must already hold the current text when this method runs.
                If l.Name = "Texte" Then l.InnerText = texte_temporaire
            Next

            ' Save writes back to the same path it was loaded from, replacing the whole file.
            ma_maj_chasseur.Save(location_fichier_chasse)
        Catch ex As Exception
            ' The exception is not rethrown, so the caller cannot tell a failed save from a
            ' successful one.
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
