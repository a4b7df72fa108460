''' <summary>
''' Saves and loads the SIMEI data as XML through a DataSet named garlerio_data, which holds one
''' table named Simei. On saving, IDs 0 to 30 become 31 rows, copied from Form0's simeimoto and
''' simeilist arrays, with simeinot always written as False. On loading, the file is read with DTD
''' processing prohibited. If the file has a Simei table, each row is written back into Form0's
''' three arrays at the index given by its ID. The loaded table is then shown in DataGridView1.
''' </summary>
Public Class I_O_Form

    Private Sub I_O_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim idSet As DataSet = New DataSet("garlerio_data")
            Dim memberTable As DataTable = idSet.Tables.Add("Simei")
            memberTable.Columns.Add("ID", GetType(Integer))
            memberTable.Columns.Add("simeimoto", GetType(Integer))
            memberTable.Columns.Add("simeilist", GetType(Integer))
            memberTable.Columns.Add("simeinot", GetType(Boolean))
            ' The ID column holds the array index, which lets the load handler put each row back
            ' in its place.
            For i = 0 To 30
                memberTable.Rows.Add(i, Form0.simeimoto(i), Form0.simeilist(i), False)
            Next i
            Dim writer As System.IO.StreamWriter

            writer = New System.IO.StreamWriter(SaveFileDialog1.OpenFile())
            ' WriteXml writes a garlerio_data root element with one Simei element per row, each
            ' holding the four column values.
            idSet.WriteXml(writer)
            writer.Close()
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim idSet As DataSet = New DataSet("garlerio_data")
            Dim reader As System.IO.StreamReader

            reader = New System.IO.StreamReader(OpenFileDialog1.OpenFile())

            Dim settings As New System.Xml.XmlReaderSettings()
            ' A file that contains a DTD makes reading fail rather than being processed. With no
            ' resolver, no outside resources are fetched.
            settings.DtdProcessing = System.Xml.DtdProcessing.Prohibit
            settings.XmlResolver = Nothing
            ' Disposing the XmlReader closes the file too, also when ReadXml throws.
            settings.CloseInput = True
            Using xmlReader As System.Xml.XmlReader = System.Xml.XmlReader.Create(reader, settings)
                ' The file carries no schema, so ReadXml infers the tables and columns from the
                ' element names.
                idSet.ReadXml(xmlReader)
            End Using
            reader.Close()


            ' A file without a Simei table holds no SIMEI data, so nothing is imported.
            If idSet.Tables.IndexOf("Simei") < 0 Then
                MsgBox("指名データがないファイルです。", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            Dim memberTable As DataTable = idSet.Tables(idSet.Tables.IndexOf("Simei"))
            ' Only the indexes named by IDs in the file are overwritten. Entries with no row keep
            ' their current values.
            For Each row As DataRow In memberTable.Rows
                Form0.simeimoto(row("ID")) = row("simeimoto")
                Form0.simeilist(row("ID")) = row("simeilist")
                Form0.simeinot(row("ID")) = row("simeinot")
            Next row

            ' The grid shows the rows as they were read from the file.
            DataGridView1.DataSource = memberTable

        End If

    End Sub
End Class
