' Stand-in for OP_KASBOLib, Optima's COM library of cash and bank records, which can't be had here.

Namespace OP_KASBOLib

    Public Class FormaPlatnosci
        <XmlAttribute> Public Nazwa As String
    End Class

End Namespace
