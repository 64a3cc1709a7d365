''' <summary>
''' Dialog for choosing a running-balance date range. The caller presets the range through the
''' properties, shows the form, then reads the dates back and checks DateRangeSet to see whether the
''' user confirmed. On load the stored dates fill the pickers, and Set writes them back only when
''' the range is valid.
''' </summary>
Public Class frmGLReportStyle

    Private mDateRangeStart As DateTime
    Private mDateRangeEnd As DateTime
    ''' <summary>
    ''' Kept only for the caller; the form's own code never reads or sets it.
    ''' </summary>
    Private mDateRangeOpenBalance As Double
    ''' <summary>
    ''' Stays False unless Set succeeds, so Cancel or closing the window reports no range.
    ''' </summary>
    Private mDateRangeSet As Boolean

    Public Property DateRangeStart() As DateTime
        Get
            Return mDateRangeStart
        End Get
        Set(ByVal value As DateTime)
            mDateRangeStart = value
        End Set
    End Property

    Public Property DateRangeEnd() As DateTime
        Get
            Return mDateRangeEnd
        End Get
        Set(ByVal value As DateTime)
            mDateRangeEnd = value
        End Set
    End Property

    Public Property DateRangeOpenBalance() As Double
        Get
            Return mDateRangeOpenBalance
        End Get
        Set(ByVal value As Double)
            mDateRangeOpenBalance = value
        End Set
    End Property

    Public ReadOnly Property DateRangeSet() As Boolean
        Get
            Return mDateRangeSet
        End Get
    End Property

    Private Sub ButtonSet_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonSet.Click
        Try
            ' Equal dates pass, giving a one-day range.
            If DateTimePickerEnd.Value < DateTimePickerStart.Value Then
                MsgBox("INVALID RUNNING BALANCE DATE RANGE: The End Date must be greater than or equal to the Start Date.!", MsgBoxStyle.Critical, "Breeze T-Accounts")
            Else
                ' Taking .Date drops the time part, so both ends are whole days.
                mDateRangeStart = DateTimePickerStart.Value.Date
                mDateRangeEnd = DateTimePickerEnd.Value.Date
                mDateRangeSet = True
                Me.Close()
            End If
        Catch excep As Exception
            MsgBox("Set Styles Error Caused By: " + excep.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        End Try
    End Sub

    Private Sub frmGLReportStyle_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            DateTimePickerStart.Value = mDateRangeStart
            DateTimePickerEnd.Value = mDateRangeEnd
        Catch excep As Exception
            ' An unset preset is DateTime's default of year 1, which is below the picker's
            ' MinDate, so the assignment throws and both pickers fall back to today.
            DateTimePickerStart.Value = Now.Date
            DateTimePickerEnd.Value = Now.Date
        End Try
    End Sub

    Private Sub ButtonCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub
End Class
