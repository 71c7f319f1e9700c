'------------------------------------------------------------------------------------------------
' Platzhalter für Microsoft ReportViewer (Microsoft.Reporting.WinForms, Report-Renderer von
' Microsoft, auf keinem Paketserver hier zu haben).
'
' Nur die Teile, die die Formulare DSVAlpin_ReportViewer_*.Designer.vb aufrufen: ReportViewer
' (ein Control mit LocalReport.DataSources.Add, LocalReport.ReportEmbeddedResource und
' RefreshReport) und ReportDataSource (Name, Value = BindingSource).
'
' RefreshReport lädt die in ReportEmbeddedResource genannte .rdlc aus den Manifest-Ressourcen
' (fehlt sie, gibt es wie beim echten LocalReport eine LocalProcessingException), liest die
' DataSets mit ihren Feldern (DataField) und zeigt pro Datenquelle deren Zeilen mit genau diesen
' Feldern in einem DataGridView, mit dem Titel des Reports darüber. Gruppen- und
' Sortierausdrücke (=Fields!x.Value) der Tablix eines DataSets bestimmen die Reihenfolge; hat
' die Tablix keine Gruppe (Bericht über eine Zeile), steht das DataSet als Liste Feld / Wert da.
' Kein Layout, keine Ausdrücke, kein Druck: nur die Daten des Reports lesbar am Bildschirm.
'------------------------------------------------------------------------------------------------
Namespace Global.Microsoft.Reporting.WinForms

    ''' <summary>
    ''' Datenquelle eines Reports: Name = Name des DataSets in der .rdlc, Value = BindingSource
    ''' </summary>
    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object
    End Class

    ''' <summary>
    ''' Lokaler Report: Datenquellen und Name der eingebetteten .rdlc
    ''' </summary>
    Public Class LocalReport
        Public ReadOnly Property DataSources As New List(Of ReportDataSource)
        Public Property ReportEmbeddedResource As String
    End Class

    ''' <summary>
    ''' Fehler bei der Verarbeitung eines lokalen Reports (wie beim echten ReportViewer)
    ''' </summary>
    Public Class LocalProcessingException
        Inherits Exception
        Public Sub New(ByVal message As String, ByVal inner As Exception)
            MyBase.New(message, inner)
        End Sub
    End Class

    ''' <summary>
    ''' Zeigt die Daten eines Reports als Tabellen an
    ''' </summary>
    Public Class ReportViewer
        Inherits UserControl

        Private ReadOnly mLocalReport As New LocalReport
        Private ReadOnly panelInhalt As New Panel

        Public Sub New()
            panelInhalt.Dock = DockStyle.Fill
            panelInhalt.AutoScroll = True
            panelInhalt.BackColor = Color.White
            Controls.Add(panelInhalt)
        End Sub

        Public ReadOnly Property LocalReport As LocalReport
            Get
                Return mLocalReport
            End Get
        End Property

        ''' <summary>
        ''' Report laden und die Zeilen jeder Datenquelle mit den Feldern der .rdlc anzeigen
        ''' </summary>
        Public Sub RefreshReport()
            Dim rdl As System.Xml.Linq.XDocument = LadeReportDefinition()
            Dim titel As String = String.Empty
            Dim y As Integer = 8

            ' Titel: erster fester Text direkt im Body (nicht in einer Tablix)
            For Each tb In rdl.Descendants().Where(Function(x) x.Name.LocalName = "Textbox" AndAlso x.Parent.Parent.Name.LocalName = "Body")
                Dim wert As String = String.Join("", tb.Descendants().Where(Function(x) x.Name.LocalName = "Value").Select(Function(x) x.Value))
                If wert <> "" AndAlso Not wert.StartsWith("=") Then
                    titel = wert
                    Exit For
                End If
            Next

            panelInhalt.SuspendLayout()
            panelInhalt.Controls.Clear()

            For Each ds In rdl.Descendants().Where(Function(x) x.Name.LocalName = "DataSet")
                Dim dsName As String = ds.Attribute("Name").Value
                Dim quelle As ReportDataSource = mLocalReport.DataSources.FirstOrDefault(Function(q) q.Name = dsName)
                Dim tabelle As New DataTable(dsName)

                ' Spalten = Felder des DataSets (Name -> DataField)
                Dim felder = ds.Descendants().Where(Function(x) x.Name.LocalName = "Field").Select(
                    Function(f) New KeyValuePair(Of String, String)(f.Attribute("Name").Value,
                        f.Elements().First(Function(x) x.Name.LocalName = "DataField").Value)).ToList()
                For Each feld In felder
                    tabelle.Columns.Add(feld.Key, GetType(Object))
                Next

                ' Zeilen der Datenquelle (BindingSource oder andere Liste)
                If quelle IsNot Nothing AndAlso TypeOf quelle.Value Is IEnumerable Then
                    For Each element As Object In CType(quelle.Value, IEnumerable)
                        Dim props As System.ComponentModel.PropertyDescriptorCollection = System.ComponentModel.TypeDescriptor.GetProperties(element)
                        Dim zeile As DataRow = tabelle.NewRow()
                        For Each feld In felder
                            Dim prop As System.ComponentModel.PropertyDescriptor = props.Find(feld.Value, True)
                            If prop IsNot Nothing Then zeile(feld.Key) = If(prop.GetValue(element), DBNull.Value)
                        Next
                        tabelle.Rows.Add(zeile)
                    Next
                End If

                ' Tablixen dieses DataSets: Gruppen- und Sortierausdrücke bestimmen die Reihenfolge
                Dim tablixe = rdl.Descendants().Where(Function(x) x.Name.LocalName = "Tablix" AndAlso x.Elements().Any(Function(e) e.Name.LocalName = "DataSetName" AndAlso e.Value = dsName)).ToList()
                Dim sortierung As New List(Of String)
                For Each ausdruck In tablixe.SelectMany(Function(t) t.Descendants()).Where(Function(x) x.Name.LocalName = "GroupExpression" OrElse (x.Name.LocalName = "Value" AndAlso x.Parent.Name.LocalName = "SortExpression"))
                    Dim treffer As System.Text.RegularExpressions.Match = System.Text.RegularExpressions.Regex.Match(ausdruck.Value, "Fields!(\w+)\.Value")
                    If treffer.Success AndAlso tabelle.Columns.Contains(treffer.Groups(1).Value) AndAlso Not sortierung.Any(Function(s) s.StartsWith("[" & treffer.Groups(1).Value & "]")) Then
                        sortierung.Add("[" & treffer.Groups(1).Value & "]" & If(ausdruck.Parent.Elements().Any(Function(e) e.Name.LocalName = "Direction" AndAlso e.Value = "Descending"), " DESC", ""))
                    End If
                Next
                tabelle.DefaultView.Sort = String.Join(", ", sortierung)

                ' Tablix ohne Gruppe (Kopfdaten, Berichte über eine Zeile): als Liste Feld / Wert
                Dim anzeige As DataTable = tabelle
                If tablixe.Count > 0 AndAlso Not tablixe.Any(Function(t) t.Descendants().Any(Function(x) x.Name.LocalName = "Group")) Then
                    anzeige = New DataTable(dsName)
                    anzeige.Columns.Add("Feld", GetType(String))
                    anzeige.Columns.Add("Wert", GetType(Object))
                    For Each feld In felder
                        anzeige.Rows.Add(feld.Key, If(tabelle.Rows.Count > 0, tabelle.DefaultView(0)(feld.Key), DBNull.Value))
                    Next
                End If

                Dim ueberschrift As New Label
                ueberschrift.AutoSize = True
                ueberschrift.Font = New Font(Font.FontFamily, 11, FontStyle.Bold)
                ueberschrift.Text = If(titel <> "", titel & " - ", "") & dsName & " (" & tabelle.Rows.Count & " Zeilen)"
                ueberschrift.Location = New Point(8, y)
                panelInhalt.Controls.Add(ueberschrift)
                y += 26

                Dim grid As New DataGridView
                grid.ReadOnly = True
                grid.AllowUserToAddRows = False
                grid.AllowUserToDeleteRows = False
                grid.RowHeadersVisible = False
                grid.BackgroundColor = Color.White
                grid.Location = New Point(8, y)
                grid.Size = New Size(Math.Max(100, ClientSize.Width - 24), grid.ColumnHeadersHeight + Math.Max(1, anzeige.Rows.Count) * grid.RowTemplate.Height + SystemInformation.HorizontalScrollBarHeight + 4)
                grid.Anchor = AnchorStyles.Left Or AnchorStyles.Top Or AnchorStyles.Right
                AddHandler grid.DataBindingComplete, Sub(sender As Object, e As DataGridViewBindingCompleteEventArgs)
                                                         CType(sender, DataGridView).AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)
                                                         CType(sender, DataGridView).ClearSelection()
                                                     End Sub
                panelInhalt.Controls.Add(grid)
                grid.DataSource = anzeige.DefaultView
                y += grid.Height + 12
            Next

            panelInhalt.ResumeLayout()
        End Sub

        ''' <summary>
        ''' Liest die .rdlc aus den Manifest-Ressourcen dieser oder der gestarteten Assembly
        ''' </summary>
        Private Function LadeReportDefinition() As System.Xml.Linq.XDocument
            Dim assemblies As New List(Of System.Reflection.Assembly)
            assemblies.Add(GetType(ReportViewer).Assembly)
            If System.Reflection.Assembly.GetEntryAssembly() IsNot Nothing Then assemblies.Add(System.Reflection.Assembly.GetEntryAssembly())

            For Each asm In assemblies
                Dim stream As System.IO.Stream = If(String.IsNullOrEmpty(mLocalReport.ReportEmbeddedResource), Nothing, asm.GetManifestResourceStream(mLocalReport.ReportEmbeddedResource))
                If stream IsNot Nothing Then
                    Using stream
                        Return System.Xml.Linq.XDocument.Load(stream)
                    End Using
                End If
            Next

            Throw New LocalProcessingException("An error occurred during local report processing.",
                New InvalidOperationException("The report definition for report '" & mLocalReport.ReportEmbeddedResource & "' has not been specified"))
        End Function

    End Class

End Namespace
