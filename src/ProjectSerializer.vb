Imports System
Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Windows
Imports System.Windows.Forms

Module ProjectSerializer

    Public Sub Serialize(ByVal strPath As String, ByVal myProps As PersonalData)

        ' FileMode.Create overwrites any existing file at the path. The stream opens outside the
        ' Try, so an open failure reaches the caller with no message box.
        Dim fsContact As New FileStream(strPath, FileMode.Create)
        Dim ProjectSerialize As New BinaryFormatter

        Try

            ProjectSerialize.Serialize(fsContact, myProps)

        Catch ex As System.Runtime.Serialization.SerializationException

            ' A serialization failure is shown to the user and then swallowed, so the caller gets
            ' no sign that the save did not complete.
            MessageBox.Show(ex.StackTrace, ex.Message, MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally

            fsContact.Close()

        End Try

    End Sub


    Public Function Deserialize(ByVal strPath As String) As PersonalData

        ' FileMode.Open needs an existing file. A missing file throws here, before the Try, so no
        ' message box appears.
        Dim fsContact As New FileStream(strPath, FileMode.Open)

        Try

            Dim ProjectDeserialize As New BinaryFormatter
            ProjectDeserialize.Binder = New PersonalDataBinder
            Return ProjectDeserialize.Deserialize(fsContact)

        Catch ex As System.Runtime.Serialization.SerializationException

            MessageBox.Show(ex.StackTrace, ex.Message, MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Unlike Serialize, this rethrows after showing the error, so callers must handle a
            ' failed load.
            Throw

        Finally

            fsContact.Close()

        End Try

    End Function

    ''' <summary>
    ''' A contact file may hold a PersonalData and nothing else, so a file from elsewhere cannot make
    ''' the formatter build an object of any other type.
    ''' </summary>
    Private Class PersonalDataBinder
        Inherits System.Runtime.Serialization.SerializationBinder

        Public Overrides Function BindToType(ByVal assemblyName As String, ByVal typeName As String) As Type
            ' Only the full type name is compared and assemblyName is ignored, so a PersonalData
            ' written by any assembly binds to the local type.
            If typeName = GetType(PersonalData).FullName Then Return GetType(PersonalData)
            Throw New System.Runtime.Serialization.SerializationException(typeName & " is not a contact.")
        End Function
    End Class

End Module
