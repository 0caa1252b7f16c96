' Plain stand-in for the Crystal Reports engine (CrystalDecisions.CrystalReports.Engine), used for runs on this machine:
' a report is its parameters (names read from the embedded .rpt placeholder) and one text line per data row.
Imports System.ComponentModel
Imports CrystalDecisions.Shared

Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Inherits Component

        Private noms As List(Of String)
        Private ReadOnly valeurs As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        Private donnees As DataView

        ' Raised when data or a parameter changes, so that a viewer showing the report redraws it.
        Friend Event Changed()

        Public Overridable Property ResourceName As String
        Public Overridable Property NewGenerator As Boolean
        Public Overridable Property FullResourceName As String

        ''' <summary>
        ''' Each read gives a new, empty ReportDefinition that describes nothing of the report,
        ''' whereas in Crystal the definition holds the loaded report's sections and their objects.
        ''' </summary>
        Public ReadOnly Property ReportDefinition As ReportDefinition
            Get
                Return New ReportDefinition
            End Get
        End Property

        Public ReadOnly Property DataDefinition As DataDefinition
            Get
                Return New DataDefinition(ParameterNames())
            End Get
        End Property

        ' The .rpt placeholder lists one parameter name per line; lines starting with ' are comments.
        Private Function ParameterNames() As List(Of String)
            If noms Is Nothing Then
                noms = New List(Of String)
                Using lecteur As New StreamReader(Me.GetType().Assembly.GetManifestResourceStream(FullResourceName))
                    For Each ligne As String In lecteur.ReadToEnd().Split(New Char() {ChrW(13), ChrW(10)})
                        ligne = ligne.Trim()
                        If ligne <> "" AndAlso Not ligne.StartsWith("'") Then noms.Add(ligne)
                    Next
                End Using
            End If
            Return noms
        End Function

        Public Sub SetDataSource(ByVal table As DataTable)
            SetDataSource(table.DefaultView)
        End Sub

        Public Sub SetDataSource(ByVal vue As DataView)
            donnees = vue
            RaiseEvent Changed()
        End Sub

        Public Sub SetParameterValue(ByVal name As String, ByVal val As Object)
            valeurs(name) = val
            RaiseEvent Changed()
        End Sub

        ' The report as text: "name : value" for each parameter, a blank line, then one line per data row.
        Friend Function Render() As String
            Dim texte As New StringBuilder
            For Each nom As String In ParameterNames()
                Dim val As Object = Nothing
                valeurs.TryGetValue(nom, val)
                texte.Append(nom & " : " & Convert.ToString(val) & vbCrLf)
            Next
            texte.Append(vbCrLf)
            If donnees IsNot Nothing Then
                For Each ligne As DataRowView In donnees
                    texte.Append(String.Join(" | ", ligne.Row.ItemArray) & vbCrLf)
                Next
            End If
            Return texte.ToString()
        End Function

        ' Writes the rendered text as a one-page PDF (Helvetica, WinAnsi).
        Public Sub ExportToDisk(ByVal formatType As ExportFormatType, ByVal fileName As String)
            Dim latin1 As Encoding = Encoding.GetEncoding(28591)
            Dim contenu As New StringBuilder("BT /F1 10 Tf 12 TL 40 814 Td" & vbLf)
            For Each ligne As String In Render().Split(New String() {vbCrLf}, StringSplitOptions.None)
                contenu.Append("(" & ligne.Replace("\", "\\").Replace("(", "\(").Replace(")", "\)") & ") '" & vbLf)
            Next
            contenu.Append("ET")
            Dim flux As Byte() = latin1.GetBytes(contenu.ToString())
            Dim objets As String() = {
                "<< /Type /Catalog /Pages 2 0 R >>",
                "<< /Type /Pages /Kids [3 0 R] /Count 1 >>",
                "<< /Type /Page /Parent 2 0 R /MediaBox [0 0 595 842] /Resources << /Font << /F1 4 0 R >> >> /Contents 5 0 R >>",
                "<< /Type /Font /Subtype /Type1 /BaseFont /Helvetica /Encoding /WinAnsiEncoding >>",
                "<< /Length " & flux.Length & " >>" & vbLf & "stream" & vbLf & latin1.GetString(flux) & vbLf & "endstream"}
            Dim pdf As New StringBuilder("%PDF-1.4" & vbLf)
            Dim xref As New StringBuilder("xref" & vbLf & "0 6" & vbLf & "0000000000 65535 f " & vbLf)
            For i As Integer = 0 To objets.Length - 1
                xref.Append(pdf.Length.ToString("0000000000") & " 00000 n " & vbLf)
                pdf.Append((i + 1) & " 0 obj" & vbLf & objets(i) & vbLf & "endobj" & vbLf)
            Next
            Dim debutXref As Integer = pdf.Length
            pdf.Append(xref.ToString() & "trailer" & vbLf & "<< /Size 6 /Root 1 0 R >>" & vbLf & "startxref" & vbLf & debutXref & vbLf & "%%EOF" & vbLf)
            File.WriteAllBytes(fileName, latin1.GetBytes(pdf.ToString()))
        End Sub
    End Class

    Public Class ReportClass
        Inherits ReportDocument
    End Class

    Public Class ReportDefinition
        Public ReadOnly Property Sections As Sections
            Get
                Return New Sections
            End Get
        End Property
    End Class

    Public Class Sections
        ''' <summary>
        ''' The index is ignored and a new empty Section comes back, where Crystal returns the
        ''' report's section at that position and fails on an index out of range.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As Section
            Get
                Return New Section
            End Get
        End Property
    End Class

    Public Class Section
    End Class

    Public Class DataDefinition
        Private ReadOnly noms As List(Of String)

        Friend Sub New(ByVal noms As List(Of String))
            Me.noms = noms
        End Sub

        Public ReadOnly Property ParameterFields As ParameterFieldDefinitions
            Get
                Return New ParameterFieldDefinitions(noms)
            End Get
        End Property
    End Class

    Public Class ParameterFieldDefinitions
        Private ReadOnly noms As List(Of String)

        Friend Sub New(ByVal noms As List(Of String))
            Me.noms = noms
        End Sub

        ''' <summary>
        ''' Each definition carries only the parameter name, while Crystal's also holds the type and
        ''' the default and current values.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As ParameterFieldDefinition
            Get
                Return New ParameterFieldDefinition(noms(index))
            End Get
        End Property
    End Class

    Public Class ParameterFieldDefinition
        Implements IParameterField

        Private ReadOnly nom As String

        Friend Sub New(ByVal nom As String)
            Me.nom = nom
        End Sub

        Public ReadOnly Property ParameterFieldName As String Implements IParameterField.ParameterFieldName
            Get
                Return nom
            End Get
        End Property
    End Class

End Namespace
