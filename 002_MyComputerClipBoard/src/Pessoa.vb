' Puts this serializable Pessoa on the clipboard under a custom format named after its full type
' name, so readers can retrieve it by that name.
Imports System.Windows.Forms

<Serializable>
Public Class Pessoa

    Public Property Nome As String
    Public Property Email As String

    Public Sub New(_nome As String, _email As String)
        Nome = _nome
        Email = _email
    End Sub

    Public Sub CopiaParaClipBoard()

        Dim formato As DataFormats.Format = DataFormats.GetFormat(GetType(Pessoa).FullName)

        Dim data As IDataObject = New DataObject()
        ' Passing False as autoConvert offers the object only under this custom format, not under
        ' any converted formats.
        data.SetData(
            formato.Name,
            False,
            Me
            )

        My.Computer.Clipboard.SetDataObject(data)

    End Sub

End Class
