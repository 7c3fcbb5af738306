' Stand-in for the Data Abstract where-expressions and schema data types (RemObjects.DataAbstract.
' Expressions / .Schema), written for the ZenroTro project from the program's callers only; NOT the
' real RemObjects library. Expressions travel as this project's own XML (ToXml / FromXml).
Imports System.Xml.Linq

Namespace RemObjects.DataAbstract.Schema

    Public Enum DataType
        [String]
        [Integer]
        DateTime
        dtString
        dtDateTime
    End Enum

End Namespace

Namespace RemObjects.DataAbstract.Expressions

    ''' <summary>
    ''' Only seven operators are declared here, while the Data Abstract BinaryOperator enumeration
    ''' also has others, such as Less and Like. Code that uses those operators cannot be written
    ''' against this stub.
    ''' </summary>
    Public Enum BinaryOperator
        [And]
        [Or]
        Equal
        NotEqual
        Greater
        GreaterOrEqual
        LessOrEqual
    End Enum

    Public MustInherit Class WhereExpression
        Public MustOverride Function ToXml() As XElement

        Public Shared Function FromXml(e As XElement) As WhereExpression
            Select Case e.Name.LocalName
                Case "bin"
                    Dim kids = e.Elements().ToList()
                    Return New BinaryExpression(FromXml(kids(0)), FromXml(kids(1)),
                        CType([Enum].Parse(GetType(BinaryOperator), CStr(e.Attribute("op"))), BinaryOperator))
                Case "field"
                    Return New FieldExpression(CStr(e.Attribute("name")))
                Case "const"
                    Return New ConstantExpression(SDK.WireFormat.XmlToValue(e.Element("v")),
                        CType([Enum].Parse(GetType(Schema.DataType), CStr(e.Attribute("dt"))), Schema.DataType))
                Case Else
                    Throw New FormatException("Unknown expression element '" & e.Name.LocalName & "'.")
            End Select
        End Function
    End Class

    Public Class BinaryExpression
        Inherits WhereExpression
        Public ReadOnly Property Left As WhereExpression
        Public ReadOnly Property Right As WhereExpression
        Public ReadOnly Property [Operator] As BinaryOperator

        Public Sub New(aLeft As WhereExpression, aRight As WhereExpression, anOperator As BinaryOperator)
            Left = aLeft : Right = aRight : [Operator] = anOperator
        End Sub

        Public Overrides Function ToXml() As XElement
            Return New XElement("bin", New XAttribute("op", [Operator].ToString()), Left.ToXml(), Right.ToXml())
        End Function
    End Class

    Public Class FieldExpression
        Inherits WhereExpression
        Public ReadOnly Property FieldName As String

        Public Sub New(aFieldName As String)
            FieldName = aFieldName
        End Sub

        Public Overrides Function ToXml() As XElement
            Return New XElement("field", New XAttribute("name", FieldName))
        End Function
    End Class

    Public Class ConstantExpression
        Inherits WhereExpression
        Public ReadOnly Property Value As Object
        Public ReadOnly Property DataType As Schema.DataType

        Public Sub New(aValue As Object, aType As Schema.DataType)
            Value = aValue : DataType = aType
        End Sub

        Public Overrides Function ToXml() As XElement
            Return New XElement("const", New XAttribute("dt", DataType.ToString()), SDK.WireFormat.ValueToXml(Value))
        End Function
    End Class

End Namespace
