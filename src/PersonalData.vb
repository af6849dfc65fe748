''' <summary>
''' Holds a person's first and last name and cell phone number as string properties over private
''' fields, with no checks; Serializable lets runtime serializers persist those fields.
''' </summary>
<Serializable()> Public Class PersonalData

    ''' <summary>
    ''' Each field stays Nothing until its property is set, and the setters store Nothing or empty
    ''' strings as given.
    ''' </summary>
    Private mFirstName As String
    Private mLastName As String
    Private mCellPhone As String

    Public Property FirstName() As String
        Get
            Return mFirstName
        End Get
        Set(ByVal value As String)
            mFirstName = value
        End Set
    End Property

    Public Property LastName() As String
        Get
            Return mLastName
        End Get
        Set(ByVal value As String)
            mLastName = value
        End Set
    End Property

    Public Property CellPhone() As String
        Get
            Return mCellPhone
        End Get
        Set(ByVal value As String)
            mCellPhone = value
        End Set
    End Property

End Class
