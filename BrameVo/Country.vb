' Wraps a country row and serves as the entry point for that country's reference data: cities and
' their locations, national call types, national service prefixes and international dial prefixes.
' The collection properties are rebuilt from child rows on each access, so callers get new wrapper
' objects every time. The Add methods create or update rows in MyZALDEZOData tables keyed by this
' country's CountryCode. The Get and Find methods search those same tables, so a row added through
' one is visible to the others straight away.
Imports LordaNor
Public Class Country
    Private _Row As CBSDataSet.view_CYRETRAStblCountryRow

    Private _Description As String

    Public ReadOnly Property CountryCode() As String
        Get
            Return _Row.CountryCode
        End Get
    End Property

    Public ReadOnly Property Description() As String
        Get
            Return _Row.Description
        End Get
    End Property

    ''' <summary>
    ''' Each access creates a new ArrayList and new City wrappers from the country's child city
    ''' rows.
    ''' </summary>
    Public ReadOnly Property Cities() As ArrayList
        Get
            Cities = New ArrayList
            For Each aRow As CBSDataSet.view_CYRETRAStblCityRow In _Row.Getview_CYRETRAStblCityRows
                Cities.Add(New City(aRow))
            Next
        End Get
    End Property

    ''' <summary>
    ''' Flattens the locations of every city, city by city, through Cities, so it rebuilds the city
    ''' list as well.
    ''' </summary>
    Public ReadOnly Property Locations() As ArrayList
        Get
            Locations = New ArrayList
            For Each aCity As City In Cities
                For Each aLocation As Location In aCity.GetAllLocations
                    Locations.Add(aLocation)
                Next
            Next
        End Get
    End Property

    Public ReadOnly Property NationalCallTypes() As ArrayList
        Get
            NationalCallTypes = New ArrayList
            For Each aRow As CBSDataSet.tblNationalCallTypeRow In _Row.GettblNationalCallTypeRows
                NationalCallTypes.Add(New NationalCallType(aRow))
            Next
        End Get
    End Property

    Public ReadOnly Property NationalServicePrefixs() As ArrayList
        Get
            NationalServicePrefixs = New ArrayList
            For Each aRow As CBSDataSet.tblNationalServicePrefixRow In _Row.GettblNationalServicePrefixRows
                NationalServicePrefixs.Add(New NationalServicePrefix(aRow))
            Next
        End Get
    End Property

    ''' <summary>
    ''' Built from prefix rows rather than service rows, so a national service reached by several of
    ''' this country's prefixes appears once per prefix.
    ''' </summary>
    Public ReadOnly Property NationalServices() As ArrayList
        Get
            NationalServices = New ArrayList
            For Each aRow As CBSDataSet.tblNationalServicePrefixRow In _Row.GettblNationalServicePrefixRows
                NationalServices.Add(New NationalService(aRow.tblNationalServiceRow))
            Next
        End Get
    End Property

    Friend Sub New(ByVal aRow As CBSDataSet.view_CYRETRAStblCountryRow)
        _Row = aRow
    End Sub
#Region "NationalSerivcePrefix"
    ''' <summary>
    ''' Upsert keyed on the prefix text within this country. An existing prefix gets the new service
    ''' and name through its wrapper's properties; otherwise a new active row is created, with its
    ''' creation and update audit fields set to now and the current user.
    ''' </summary>
    Public Sub AddNationalServicePrifix(ByVal NationalServiceID As Integer, ByVal Prefix As String, ByVal Name As String)
        Dim myNationalServicePrefix As NationalServicePrefix = GetNationalServicePrefix(Prefix)
        If Not myNationalServicePrefix Is Nothing Then
            myNationalServicePrefix.NationalServiceID = NationalServiceID
            myNationalServicePrefix.Name = Name
        Else
            Dim newNationalServicePrefix As CBSDataSet.tblNationalServicePrefixRow = MyZALDEZOData.tblNationalServicePrefix.NewtblNationalServicePrefixRow
            newNationalServicePrefix.CountryCode = Me.CountryCode
            newNationalServicePrefix.Prefix = Prefix
            newNationalServicePrefix.NationalServiceID = NationalServiceID
            newNationalServicePrefix.Name = Name
            newNationalServicePrefix.IsActive = True
            newNationalServicePrefix.CreatedBy = CurrentUser.Username
            newNationalServicePrefix.DateCreated = Now
            newNationalServicePrefix.UpdatedBy = CurrentUser.Username
            newNationalServicePrefix.LastUpdated = Now
            MyZALDEZOData.tblNationalServicePrefix.Rows.Add(newNationalServicePrefix)
        End If
    End Sub
    Public Function GetNationalServicePrefix(ByVal Prefix As String) As NationalServicePrefix
        ' Select() with no filter returns every row in the table, so the loop checks the country
        ' as well as the prefix, and the prefix must match exactly.
        Dim aArray() As DataRow = MyZALDEZOData.tblNationalServicePrefix.Select()
        For Each aRow As CBSDataSet.tblNationalServicePrefixRow In aArray
            If aRow.Prefix = Prefix And aRow.CountryCode = Me.CountryCode Then
                Return New NationalServicePrefix(aRow)
            End If
        Next
        Return Nothing
    End Function
    ''' <summary>
    ''' Longest-prefix lookup for a dialled number. This country's rows come back sorted by Prefix
    ''' descending, and a prefix sorts after any shorter prefix it extends, so the first hit is the
    ''' longest match. For example, with prefixes 08, 09 and 091, the number 0912345 is tried
    ''' against 091 first and matches. When nothing matches the result is Nothing.
    ''' </summary>
    Public Function FindNationalServicePrefix(ByVal Prefix As String) As NationalServicePrefix
        Dim aArray() As DataRow = MyZALDEZOData.tblNationalServicePrefix.Select("CountryCode = '" & Me.CountryCode & "'", "Prefix DESC")
        For Each aRow As CBSDataSet.tblNationalServicePrefixRow In aArray
            If Prefix.StartsWith(aRow.Prefix) Then
                Return New NationalServicePrefix(aRow)
            End If
        Next
        Return Nothing
    End Function
    ''' <summary>
    ''' Read-only, live view of this country's service prefixes for binding.
    ''' </summary>
    Public Function GetAllNationalServicePrefix() As DataView
        Dim aView As New DataView(MyZALDEZOData.tblNationalServicePrefix)
        With aView
            .AllowDelete = False
            .AllowEdit = False
            .AllowNew = False
            .RowFilter = "CountryCode = '" & Me.CountryCode & "'"
        End With
        Return aView
    End Function
#End Region
#Region "NationalCallType"

    ''' <summary>
    ''' Always inserts without looking for an existing name. BillingType must not be Nothing, since
    ''' its ID is read.
    ''' </summary>
    Public Sub AddNationalCallType(ByVal Name As String, ByVal Description As String, ByVal BillingType As BillingType)
        Dim myNationalCallType As CBSDataSet.tblNationalCallTypeRow = MyZALDEZOData.tblNationalCallType.NewtblNationalCallTypeRow()
        myNationalCallType.CountryCode = Me.CountryCode
        myNationalCallType.BillingTypeID = BillingType.BillingTypeID
        myNationalCallType.Name = Name
        myNationalCallType.Description = Description
        myNationalCallType.IsActive = True
        myNationalCallType.CreatedBy = CurrentUser.Username
        myNationalCallType.DateCreated = Now
        myNationalCallType.UpdatedBy = CurrentUser.Username
        myNationalCallType.LastUpdated = Now
        MyZALDEZOData.tblNationalCallType.Rows.Add(myNationalCallType)
    End Sub

    ''' <summary>
    ''' Scans the whole table and returns the first row that matches both country and name, or
    ''' Nothing.
    ''' </summary>
    Public Function GetNationalCallType(ByVal Name As String) As NationalCallType
        Dim aArray() As DataRow = MyZALDEZOData.tblNationalCallType.Select()
        For Each aRow As CBSDataSet.tblNationalCallTypeRow In aArray
            If aRow.CountryCode = Me.CountryCode And aRow.Name = Name Then
                Return New NationalCallType(aRow)
            End If
        Next
        Return Nothing
    End Function
    Public Function GetAllNationalCallType() As DataView
        Dim aView As New DataView(MyZALDEZOData.tblNationalCallType)
        With aView
            .AllowDelete = False
            .AllowEdit = False
            .AllowNew = False
            .RowFilter = "CountryCode = '" & Me.CountryCode & "'"

        End With
        Return aView
    End Function
#End Region
#Region "IIDPrefix"
    ''' <summary>
    ''' Unlike AddNationalServicePrifix, an existing prefix for this country is an error, not an
    ''' update: the method throws and changes nothing.
    ''' </summary>
    Public Sub AddInternationalDialPrefix(ByVal Prefix As String, ByVal Description As String)
        Dim myInternationalDialPrefix As InternationalDialPrefix = Me.GetInternationalDialPrefix(Prefix)
        If myInternationalDialPrefix Is Nothing Then
            Dim myCBSDataSetInternationalDialPrefix As CBSDataSet.tblInternationalDialPrefixRow = MyZALDEZOData.tblInternationalDialPrefix.NewtblInternationalDialPrefixRow
            myCBSDataSetInternationalDialPrefix.CountryCode = Me.CountryCode
            myCBSDataSetInternationalDialPrefix.Prefix = Prefix
            myCBSDataSetInternationalDialPrefix.Description = Description
            myCBSDataSetInternationalDialPrefix.IsActive = True
            myCBSDataSetInternationalDialPrefix.CreatedBy = CurrentUser.Username
            myCBSDataSetInternationalDialPrefix.DateCreated = Now
            myCBSDataSetInternationalDialPrefix.UpdatedBy = CurrentUser.Username
            myCBSDataSetInternationalDialPrefix.LastUpdated = Now
            MyZALDEZOData.tblInternationalDialPrefix.Rows.Add(myCBSDataSetInternationalDialPrefix)
        Else
            Throw New Exception("This Country AND Prefix have already existed")
        End If

    End Sub

    ''' <summary>
    ''' Exact match on country and prefix over every row of the table; returns Nothing when there is
    ''' none.
    ''' </summary>
    Public Function GetInternationalDialPrefix(ByVal Prefix As String) As InternationalDialPrefix
        Dim aArray() As DataRow = MyZALDEZOData.tblInternationalDialPrefix.Select()
        For Each aRow As CBSDataSet.tblInternationalDialPrefixRow In aArray
            If aRow.CountryCode = Me.CountryCode And aRow.Prefix = Prefix Then
                Return New InternationalDialPrefix(aRow)
            End If
        Next
        Return Nothing
    End Function
#End Region
End Class
