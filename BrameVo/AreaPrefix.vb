' Wraps a tblAreaPrefix row that links a prefix string to an area and a region prefix. The prefix
' itself is read-only, while AreaID and IsActive can be edited, and each real change stamps the
' audit columns. The RegionPrefix and Area wrappers are created from the row's parent rows when
' the object is built.
Imports LordaNor
Imports ObretroLib
Public Class AreaPrefix
    Private _Row As CBSDataSet.tblAreaPrefixRow
    Private _RegionPrefix As RegionPrefix
    Private _Area As Area

    Public ReadOnly Property RegionPrefix() As RegionPrefix
        Get
            Return _RegionPrefix
        End Get
    End Property
    Public ReadOnly Property AreaPrefix() As String
        Get
            Return _Row.AreaPrefix
        End Get
    End Property

    Public ReadOnly Property Area() As Area
        Get
            Return _Area
        End Get
    End Property


    ''' <summary>
    ''' Changing AreaID updates only this row. The Area wrapper built in the constructor keeps
    ''' pointing at the parent row it was given then.
    ''' </summary>
    Public Property AreaID() As Integer
        Get
            Return _Row.AreaID
        End Get

        Set(ByVal Value As Integer)

            If _Row.AreaID <> Value Then
                _Row.AreaID = Value
                UpdateAuditData()
            End If

        End Set
    End Property


    Public Property IsActive() As Boolean
        Get
            Return _Row.IsActive
        End Get

        Set(ByVal Value As Boolean)
            If _Row.IsActive <> Value Then
                _Row.IsActive = Value
                UpdateAuditData()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Uses the same audit stamp as the other wrappers: the current time plus the signed-in user's
    ''' name.
    ''' </summary>
    Private Sub UpdateAuditData()
        _Row.LastUpdated = Now()
        _Row.UpdatedBy = CurrentUser.Username
    End Sub

    Friend Sub New(ByVal aRow As CBSDataSet.tblAreaPrefixRow)
        _Row = aRow
        _RegionPrefix = New RegionPrefix(_Row.tblRegionPrefixRow)
        _Area = New Area(_Row.tblAreaRow)
    End Sub

    Public Sub New(ByVal DataBoundItem As Object)
        ' A bound item that is not a DataRowView over a tblAreaPrefix row raises
        ' InvalidCastException.
        If TypeOf (DataBoundItem) Is DataRowView Then
            With CType(DataBoundItem, DataRowView)
                If TypeOf (.Row) Is CBSDataSet.tblAreaPrefixRow Then
                    _Row = CType(.Row, CBSDataSet.tblAreaPrefixRow)
                    _RegionPrefix = New RegionPrefix(_Row.tblRegionPrefixRow)
                    _Area = New Area(_Row.tblAreaRow)
                Else
                    Throw New InvalidCastException
                End If

            End With
        Else
            Throw New InvalidCastException
        End If
    End Sub
End Class
