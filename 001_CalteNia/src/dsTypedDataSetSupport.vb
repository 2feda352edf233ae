' Shared steps of the typed datasets' tables (dsAccount, dsAgent, dsTransaction, dsGeneralCALSAVO,
' dsCISecurity, dsCommonCalsavo): what every generated table does in its copy constructor and in its
' GetTypedTableSchema, written once.
Option Strict Off
Option Explicit On

Imports System.Data
Imports System.Xml.Schema

Friend Module TypedDataSetSupport

    ''' Takes over the settings of the table read from a stream, as the generated Sub New(DataTable) does.
    Friend Sub CopyTableSettings(ByVal target As DataTable, ByVal table As DataTable)
        target.TableName = table.TableName
        If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
            target.CaseSensitive = table.CaseSensitive
        End If
        If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
            target.Locale = table.Locale
        End If
        If (table.Namespace <> table.DataSet.Namespace) Then
            target.Namespace = table.Namespace
        End If
        target.Prefix = table.Prefix
        target.MinimumCapacity = table.MinimumCapacity
    End Sub

    ''' The XmlSchemaProvider answer of a typed table: any schema element plus the diffgram, and the
    ''' dataset's schema added to the set unless a byte-identical one is there already.
    Friend Function TypedTableSchema(ByVal xs As XmlSchemaSet, ByVal ds As DataSet, ByVal dsSchema As XmlSchema, ByVal tableTypeName As String) As XmlSchemaComplexType
        Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
        Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
        Dim any1 As XmlSchemaAny = New XmlSchemaAny()
        any1.Namespace = "http://www.w3.org/2001/XMLSchema"
        any1.MinOccurs = New Decimal(0)
        any1.MaxOccurs = Decimal.MaxValue
        any1.ProcessContents = XmlSchemaContentProcessing.Lax
        sequence.Items.Add(any1)
        Dim any2 As XmlSchemaAny = New XmlSchemaAny()
        any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
        any2.MinOccurs = New Decimal(1)
        any2.ProcessContents = XmlSchemaContentProcessing.Lax
        sequence.Items.Add(any2)
        Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
        attribute1.Name = "namespace"
        attribute1.FixedValue = ds.Namespace
        type.Attributes.Add(attribute1)
        Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
        attribute2.Name = "tableTypeName"
        attribute2.FixedValue = tableTypeName
        type.Attributes.Add(attribute2)
        type.Particle = sequence
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try
                dsSchema.Write(s1)
                For Each schema As XmlSchema In xs.Schemas(dsSchema.TargetNamespace)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If s1.ToArray().SequenceEqual(s2.ToArray()) Then
                        Return type
                    End If
                Next
            Finally
                s1.Close()
                s2.Close()
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function

End Module
