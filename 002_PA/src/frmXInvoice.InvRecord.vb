Namespace PA
Partial Public Class frmXInvoice
    Inherits DevExpress.XtraEditors.XtraForm

    '-------------------------------------------------------------------------------------------
    'one line of the invoice grid (arInv): a service line ("S", per pet, service and peak) or an
    'extra line ("E", pet 0, the description in srv_code).  The grid binds the properties.
    '-------------------------------------------------------------------------------------------
    Public Class InvRecord

        Public Property pet_no As Integer
        Public Property pet_name As String
        Public Property spec_desc As String
        Public Property srv_code As String
        Public Property ie_no As Integer
        Public Property ii_peak As String
        Public Property ii_rate As Double
        Public Property ii_units As Integer
        Public Property ii_cost As Double
        Public Property ii_discount As Double
        Public Property line_type As String
        Public Property vat_percentage As Double
        Public Property vat2_percentage As Double

        Private dVatAmount As Double
        Private dVat2Amount As Double

        Public Sub New(ByVal iPetNo As Integer, ByVal sPetName As String, ByVal sSpecDesc As String, ByVal sSrvCode As String, ByVal iIeNo As Integer, ByVal sPeak As String, ByVal dRate As Double, ByVal iUnits As Integer, ByVal dCost As Double, ByVal dDiscount As Double, ByVal sLineType As String, ByVal dVatPercent As Double, ByVal dVat As Double, ByVal dVat2Percent As Double, ByVal dVat2 As Double)
            pet_no = iPetNo
            pet_name = sPetName
            spec_desc = sSpecDesc
            srv_code = sSrvCode
            ie_no = iIeNo
            ii_peak = sPeak
            ii_rate = dRate
            ii_units = iUnits
            ii_cost = dCost
            ii_discount = dDiscount
            line_type = sLineType
            vat_percentage = dVatPercent
            vat2_percentage = dVat2Percent
            dVatAmount = dVat
            dVat2Amount = dVat2
        End Sub

        Public ReadOnly Property ii_type As String
            Get
                Return IIf(line_type = "E", "Extra", "Service")
            End Get
        End Property

        Public Property ii_vat_percentage As Double
            Get
                Return vat_percentage
            End Get
            Set(value As Double)
                vat_percentage = value
            End Set
        End Property

        Public Property ii_vat2_percentage As Double
            Get
                Return vat2_percentage
            End Get
            Set(value As Double)
                vat2_percentage = value
            End Set
        End Property

        'the tax of the line as it stands: worked from the line cost when a rate applies, else the
        'amount the line was made with
        Public ReadOnly Property ii_vat_amount As Double
            Get
                pr_line_vat()
                Return dVatAmount
            End Get
        End Property

        Public ReadOnly Property ii_vat2_amount As Double
            Get
                pr_line_vat()
                Return dVat2Amount
            End Get
        End Property

        Private Sub pr_line_vat()
            If vat_percentage <> 0 Or vat2_percentage <> 0 Then
                pr_calculate_vat(vat_percentage, vat2_percentage, ii_cost, dVatAmount, dVat2Amount)
            End If
        End Sub

    End Class

End Class
End Namespace
