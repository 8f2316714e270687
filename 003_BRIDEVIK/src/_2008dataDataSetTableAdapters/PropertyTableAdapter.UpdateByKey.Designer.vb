Namespace _2008dataDataSetTableAdapters
    
    Partial Public Class PropertyTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)>  _
        Public Overloads Overridable Function Update( _
                    ByVal Group_Id As Global.System.Nullable(Of Global.System.Guid),  _
                    ByVal Property_Name As String,  _
                    ByVal Address_1 As String,  _
                    ByVal Address_2 As String,  _
                    ByVal City As String,  _
                    ByVal State As String,  _
                    ByVal Zip_Code As String,  _
                    ByVal Site_Manager As String,  _
                    ByVal Managers_Phone As String,  _
                    ByVal AutoLate As Boolean,  _
                    ByVal AutoBill As Boolean,  _
                    ByVal Picture1() As Byte,  _
                    ByVal Picture2() As Byte,  _
                    ByVal Picture3() As Byte,  _
                    ByVal Picture4() As Byte,  _
                    ByVal Picture5() As Byte,  _
                    ByVal Picture6() As Byte,  _
                    ByVal Comments As String,  _
                    ByVal Property_Desc As String,  _
                    ByVal Minimum_Cash_Bal As Global.System.Nullable(Of Decimal),  _
                    ByVal Number_Units As Global.System.Nullable(Of Double),  _
                    ByVal Bldg_Sq_Ft As Global.System.Nullable(Of Double),  _
                    ByVal Land_Sq_Ft As Global.System.Nullable(Of Double),  _
                    ByVal Rent_Sq_Ft As Global.System.Nullable(Of Double),  _
                    ByVal Range As String,  _
                    ByVal Township As String,  _
                    ByVal BookPage As String,  _
                    ByVal County As String,  _
                    ByVal Division As String,  _
                    ByVal Lot As String,  _
                    ByVal Municipality As String,  _
                    ByVal Block As String,  _
                    ByVal APN As String,  _
                    ByVal Legal_Desc As String,  _
                    ByVal Property_Cost As Global.System.Nullable(Of Double),  _
                    ByVal Market_Value As Global.System.Nullable(Of Double),  _
                    ByVal Zoning As String,  _
                    ByVal Lease_Agent As String,  _
                    ByVal Lease_Phone As String,  _
                    ByVal Parking_Spaces As Global.System.Nullable(Of Double),  _
                    ByVal Mgmt_Logo() As Byte,  _
                    ByVal Mgmt_Name As String,  _
                    ByVal Mgmt_Address As String,  _
                    ByVal Mgmt_City As String,  _
                    ByVal Mgmt_State As String,  _
                    ByVal Mgmt_Zip As String,  _
                    ByVal Mgmt_Phone As String,  _
                    ByVal Mgmt_TINCD As Global.System.Nullable(Of Integer),  _
                    ByVal Mgmt_TIN As String,  _
                    ByVal Mgmt_Percent As Global.System.Nullable(Of Double),  _
                    ByVal Mgmt_Fixed As Global.System.Nullable(Of Decimal),  _
                    ByVal mgmt_Format As Global.System.Nullable(Of Integer),  _
                    ByVal Mgmt_Formula As String,  _
                    ByVal Update_date As Global.System.Nullable(Of Date),  _
                    ByVal AcctProcessed As String,  _
                    ByVal DefaultGraceDays As Global.System.Nullable(Of Integer),  _
                    ByVal DefaultLateFee As Global.System.Nullable(Of Decimal),  _
                    ByVal LateFeeThreshold As Global.System.Nullable(Of Decimal),  _
                    ByVal Total_Income As Global.System.Nullable(Of Decimal),  _
                    ByVal Report_Heading As String,  _
                    ByVal Report_Footing As String,  _
                    ByVal Watermark As String,  _
                    ByVal Billing_Memo As String,  _
                    ByVal Bank_Id As String,  _
                    ByVal Date_Update As Global.System.Nullable(Of Date),  _
                    ByVal Updated_by As String,  _
                    ByVal DateReserveStudy As Global.System.Nullable(Of Date),  _
                    ByVal PercentDelinquent As Global.System.Nullable(Of Decimal),  _
                    ByVal PercentRentals As Global.System.Nullable(Of Decimal),  _
                    ByVal PercentCommercial As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ID As Global.System.Nullable(Of Global.System.Guid),  _
                    ByVal Original_Group_Id As Global.System.Nullable(Of Global.System.Guid),  _
                    ByVal Original_Property_Name As String,  _
                    ByVal Original_Address_1 As String,  _
                    ByVal Original_Address_2 As String,  _
                    ByVal Original_City As String,  _
                    ByVal Original_State As String,  _
                    ByVal Original_Zip_Code As String,  _
                    ByVal Original_Site_Manager As String,  _
                    ByVal Original_Managers_Phone As String,  _
                    ByVal Original_AutoLate As Boolean,  _
                    ByVal Original_AutoBill As Boolean,  _
                    ByVal Original_Property_Desc As String,  _
                    ByVal Original_Minimum_Cash_Bal As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Number_Units As Global.System.Nullable(Of Double),  _
                    ByVal Original_Bldg_Sq_Ft As Global.System.Nullable(Of Double),  _
                    ByVal Original_Land_Sq_Ft As Global.System.Nullable(Of Double),  _
                    ByVal Original_Rent_Sq_Ft As Global.System.Nullable(Of Double),  _
                    ByVal Original_Range As String,  _
                    ByVal Original_Township As String,  _
                    ByVal Original_BookPage As String,  _
                    ByVal Original_County As String,  _
                    ByVal Original_Division As String,  _
                    ByVal Original_Lot As String,  _
                    ByVal Original_Municipality As String,  _
                    ByVal Original_Block As String,  _
                    ByVal Original_APN As String,  _
                    ByVal Original_Property_Cost As Global.System.Nullable(Of Double),  _
                    ByVal Original_Market_Value As Global.System.Nullable(Of Double),  _
                    ByVal Original_Zoning As String,  _
                    ByVal Original_Lease_Agent As String,  _
                    ByVal Original_Lease_Phone As String,  _
                    ByVal Original_Parking_Spaces As Global.System.Nullable(Of Double),  _
                    ByVal Original_Mgmt_Name As String,  _
                    ByVal Original_Mgmt_Address As String,  _
                    ByVal Original_Mgmt_City As String,  _
                    ByVal Original_Mgmt_State As String,  _
                    ByVal Original_Mgmt_Zip As String,  _
                    ByVal Original_Mgmt_Phone As String,  _
                    ByVal Original_Mgmt_TINCD As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Mgmt_TIN As String,  _
                    ByVal Original_Mgmt_Percent As Global.System.Nullable(Of Double),  _
                    ByVal Original_Mgmt_Fixed As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_mgmt_Format As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Mgmt_Formula As String,  _
                    ByVal Original_Update_date As Global.System.Nullable(Of Date),  _
                    ByVal Original_AcctProcessed As String,  _
                    ByVal Original_DefaultGraceDays As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DefaultLateFee As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_LateFeeThreshold As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Total_Income As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Report_Heading As String,  _
                    ByVal Original_Report_Footing As String,  _
                    ByVal Original_Watermark As String,  _
                    ByVal Original_Prop_Code As Integer,  _
                    ByVal Original_Bank_Id As String,  _
                    ByVal Original_Date_Update As Global.System.Nullable(Of Date),  _
                    ByVal Original_Updated_by As String,  _
                    ByVal Original_DateReserveStudy As Global.System.Nullable(Of Date),  _
                    ByVal Original_PercentDelinquent As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_PercentRentals As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_PercentCommercial As Global.System.Nullable(Of Decimal)) As Integer
            Return Me.Update(Original_ID, Group_Id, Property_Name, Address_1, Address_2, City,  _
                        State, Zip_Code, Site_Manager, Managers_Phone, AutoLate, AutoBill, Picture1,  _
                        Picture2, Picture3, Picture4, Picture5, Picture6, Comments, Property_Desc,  _
                        Minimum_Cash_Bal, Number_Units, Bldg_Sq_Ft, Land_Sq_Ft, Rent_Sq_Ft, Range,  _
                        Township, BookPage, County, Division, Lot, Municipality, Block, APN, Legal_Desc,  _
                        Property_Cost, Market_Value, Zoning, Lease_Agent, Lease_Phone, Parking_Spaces,  _
                        Mgmt_Logo, Mgmt_Name, Mgmt_Address, Mgmt_City, Mgmt_State, Mgmt_Zip, Mgmt_Phone,  _
                        Mgmt_TINCD, Mgmt_TIN, Mgmt_Percent, Mgmt_Fixed, mgmt_Format, Mgmt_Formula,  _
                        Update_date, AcctProcessed, DefaultGraceDays, DefaultLateFee, LateFeeThreshold,  _
                        Total_Income, Report_Heading, Report_Footing, Watermark, Billing_Memo, Bank_Id,  _
                        Date_Update, Updated_by, DateReserveStudy, PercentDelinquent, PercentRentals,  _
                        PercentCommercial, Original_ID, Original_Group_Id, Original_Property_Name,  _
                        Original_Address_1, Original_Address_2, Original_City, Original_State, Original_Zip_Code,  _
                        Original_Site_Manager, Original_Managers_Phone, Original_AutoLate, Original_AutoBill,  _
                        Original_Property_Desc, Original_Minimum_Cash_Bal, Original_Number_Units,  _
                        Original_Bldg_Sq_Ft, Original_Land_Sq_Ft, Original_Rent_Sq_Ft, Original_Range,  _
                        Original_Township, Original_BookPage, Original_County, Original_Division, Original_Lot,  _
                        Original_Municipality, Original_Block, Original_APN, Original_Property_Cost,  _
                        Original_Market_Value, Original_Zoning, Original_Lease_Agent, Original_Lease_Phone,  _
                        Original_Parking_Spaces, Original_Mgmt_Name, Original_Mgmt_Address, Original_Mgmt_City,  _
                        Original_Mgmt_State, Original_Mgmt_Zip, Original_Mgmt_Phone, Original_Mgmt_TINCD,  _
                        Original_Mgmt_TIN, Original_Mgmt_Percent, Original_Mgmt_Fixed, Original_mgmt_Format,  _
                        Original_Mgmt_Formula, Original_Update_date, Original_AcctProcessed, Original_DefaultGraceDays,  _
                        Original_DefaultLateFee, Original_LateFeeThreshold, Original_Total_Income,  _
                        Original_Report_Heading, Original_Report_Footing, Original_Watermark, Original_Prop_Code,  _
                        Original_Bank_Id, Original_Date_Update, Original_Updated_by, Original_DateReserveStudy,  _
                        Original_PercentDelinquent, Original_PercentRentals, Original_PercentCommercial)
        End Function
    End Class
    
End Namespace
