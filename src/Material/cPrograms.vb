Namespace Material

    ''' <summary>
    ''' A quiz program. Its material files are named "material" &amp; materialSuffix &amp; ".&lt;revision&gt;.xml".
    ''' </summary>
    Public Class cProgram
        Public ReadOnly materialSuffix As String

        Public Sub New(materialSuffix As String)
            Me.materialSuffix = materialSuffix
        End Sub
    End Class

    Public Class cPrograms
        ''' <summary>
        ''' The quiz program of that name; "Sr" reads materialSr.*.xml.
        ''' </summary>
        Public Shared Function program(name As String) As cProgram
            Return New cProgram(name)
        End Function
    End Class
End Namespace
