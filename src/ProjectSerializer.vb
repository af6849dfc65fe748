Imports System
Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Windows
Imports System.Windows.Forms

Module ProjectSerializer

    Public Sub Serialize(ByVal strPath As String, ByVal myProps As PersonalData)

        Dim fsMarvoloGunt As New FileStream(strPath, FileMode.OpenOrCreate)
        Dim seGrindelwald As New BinaryFormatter

        Try

            seGrindelwald.Serialize(fsMarvoloGunt, myProps)

        Catch ex As System.Runtime.Serialization.SerializationException

            MessageBox.Show(ex.StackTrace, ex.Message, MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally

            fsMarvoloGunt.Close()

        End Try

    End Sub


    Public Function Deserialize(ByVal strPath As String) As PersonalData

        Dim fsPhinRavenclaw As New FileStream(strPath, FileMode.Open)
        Dim myProjectProperties As New PersonalData

        Try

            Dim ProjectDeserialize As New BinaryFormatter
            myProjectProperties = ProjectDeserialize.Deserialize(fsPhinRavenclaw)
            Return myProjectProperties

        Catch ex As System.Runtime.Serialization.SerializationException

            MessageBox.Show(ex.StackTrace, ex.Message, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return myProjectProperties

        Finally

            fsPhinRavenclaw.Close()

        End Try

    End Function

End Module
