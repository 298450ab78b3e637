Option Strict Off
Option Explicit On

Partial Public Class HRMSDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SalPross1Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Present() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalPross1.PresentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Present' in table 'SalPross1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalPross1.PresentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LeaveWOPay() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalPross1.LeaveWOPayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeaveWOPay' in table 'SalPross1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalPross1.LeaveWOPayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LeaveWPay() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalPross1.LeaveWPayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeaveWPay' in table 'SalPross1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalPross1.LeaveWPayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SickLeave() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalPross1.SickLeaveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SickLeave' in table 'SalPross1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalPross1.SickLeaveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AnnualLeave() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalPross1.AnnualLeaveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnnualLeave' in table 'SalPross1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalPross1.AnnualLeaveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Holiday() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalPross1.HolidayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Holiday' in table 'SalPross1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalPross1.HolidayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AddBasic() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalPross1.AddBasicColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AddBasic' in table 'SalPross1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalPross1.AddBasicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AddHousing() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalPross1.AddHousingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AddHousing' in table 'SalPross1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalPross1.AddHousingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AddTransport() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalPross1.AddTransportColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AddTransport' in table 'SalPross1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalPross1.AddTransportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AddFuel() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalPross1.AddFuelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AddFuel' in table 'SalPross1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalPross1.AddFuelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AddOthers() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalPross1.AddOthersColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AddOthers' in table 'SalPross1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalPross1.AddOthersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AddTotal() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalPross1.AddTotalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AddTotal' in table 'SalPross1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalPross1.AddTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Loan() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalPross1.LoanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Loan' in table 'SalPross1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalPross1.LoanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Telephone() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalPross1.TelephoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telephone' in table 'SalPross1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalPross1.TelephoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SalaryAdvance() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalPross1.SalaryAdvanceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SalaryAdvance' in table 'SalPross1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalPross1.SalaryAdvanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Others() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalPross1.OthersColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Others' in table 'SalPross1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalPross1.OthersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DedTotal() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalPross1.DedTotalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DedTotal' in table 'SalPross1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalPross1.DedTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OTHours() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalPross1.OTHoursColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTHours' in table 'SalPross1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalPross1.OTHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OTRate() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalPross1.OTRateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTRate' in table 'SalPross1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalPross1.OTRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Amount() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalPross1.AmountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amount' in table 'SalPross1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalPross1.AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bonus() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalPross1.BonusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bonus' in table 'SalPross1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalPross1.BonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Commision() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalPross1.CommisionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Commision' in table 'SalPross1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalPross1.CommisionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NetPay() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalPross1.NetPayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NetPay' in table 'SalPross1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalPross1.NetPayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Opening() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalPross1.OpeningColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opening' in table 'SalPross1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalPross1.OpeningColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Taken() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalPross1.TakenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Taken' in table 'SalPross1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalPross1.TakenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Paid() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalPross1.PaidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid' in table 'SalPross1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalPross1.PaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Closing() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalPross1.ClosingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Closing' in table 'SalPross1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalPross1.ClosingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmply_IDNull() As Boolean
            Return Me.IsNull(Me.tableSalPross1.Emply_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmply_IDNull()
            Me(Me.tableSalPross1.Emply_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableSalPross1.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tableSalPross1.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBranchNull() As Boolean
            Return Me.IsNull(Me.tableSalPross1.BranchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBranchNull()
            Me(Me.tableSalPross1.BranchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDepartmentNull() As Boolean
            Return Me.IsNull(Me.tableSalPross1.DepartmentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDepartmentNull()
            Me(Me.tableSalPross1.DepartmentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProfessionNull() As Boolean
            Return Me.IsNull(Me.tableSalPross1.ProfessionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProfessionNull()
            Me(Me.tableSalPross1.ProfessionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBasicNull() As Boolean
            Return Me.IsNull(Me.tableSalPross1.BasicColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBasicNull()
            Me(Me.tableSalPross1.BasicColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHousingNull() As Boolean
            Return Me.IsNull(Me.tableSalPross1.HousingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHousingNull()
            Me(Me.tableSalPross1.HousingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFoodNull() As Boolean
            Return Me.IsNull(Me.tableSalPross1.FoodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFoodNull()
            Me(Me.tableSalPross1.FoodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConveyanceNull() As Boolean
            Return Me.IsNull(Me.tableSalPross1.ConveyanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConveyanceNull()
            Me(Me.tableSalPross1.ConveyanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOTherNull() As Boolean
            Return Me.IsNull(Me.tableSalPross1.OTherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOTherNull()
            Me(Me.tableSalPross1.OTherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSalaryDateNull() As Boolean
            Return Me.IsNull(Me.tableSalPross1.SalaryDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSalaryDateNull()
            Me(Me.tableSalPross1.SalaryDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPresentNull() As Boolean
            Return Me.IsNull(Me.tableSalPross1.PresentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPresentNull()
            Me(Me.tableSalPross1.PresentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLeaveWOPayNull() As Boolean
            Return Me.IsNull(Me.tableSalPross1.LeaveWOPayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLeaveWOPayNull()
            Me(Me.tableSalPross1.LeaveWOPayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLeaveWPayNull() As Boolean
            Return Me.IsNull(Me.tableSalPross1.LeaveWPayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLeaveWPayNull()
            Me(Me.tableSalPross1.LeaveWPayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSickLeaveNull() As Boolean
            Return Me.IsNull(Me.tableSalPross1.SickLeaveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSickLeaveNull()
            Me(Me.tableSalPross1.SickLeaveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAnnualLeaveNull() As Boolean
            Return Me.IsNull(Me.tableSalPross1.AnnualLeaveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAnnualLeaveNull()
            Me(Me.tableSalPross1.AnnualLeaveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHolidayNull() As Boolean
            Return Me.IsNull(Me.tableSalPross1.HolidayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHolidayNull()
            Me(Me.tableSalPross1.HolidayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddBasicNull() As Boolean
            Return Me.IsNull(Me.tableSalPross1.AddBasicColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddBasicNull()
            Me(Me.tableSalPross1.AddBasicColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddHousingNull() As Boolean
            Return Me.IsNull(Me.tableSalPross1.AddHousingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddHousingNull()
            Me(Me.tableSalPross1.AddHousingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddTransportNull() As Boolean
            Return Me.IsNull(Me.tableSalPross1.AddTransportColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddTransportNull()
            Me(Me.tableSalPross1.AddTransportColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddFuelNull() As Boolean
            Return Me.IsNull(Me.tableSalPross1.AddFuelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddFuelNull()
            Me(Me.tableSalPross1.AddFuelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddOthersNull() As Boolean
            Return Me.IsNull(Me.tableSalPross1.AddOthersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddOthersNull()
            Me(Me.tableSalPross1.AddOthersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddTotalNull() As Boolean
            Return Me.IsNull(Me.tableSalPross1.AddTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddTotalNull()
            Me(Me.tableSalPross1.AddTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoanNull() As Boolean
            Return Me.IsNull(Me.tableSalPross1.LoanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoanNull()
            Me(Me.tableSalPross1.LoanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelephoneNull() As Boolean
            Return Me.IsNull(Me.tableSalPross1.TelephoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelephoneNull()
            Me(Me.tableSalPross1.TelephoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSalaryAdvanceNull() As Boolean
            Return Me.IsNull(Me.tableSalPross1.SalaryAdvanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSalaryAdvanceNull()
            Me(Me.tableSalPross1.SalaryAdvanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOthersNull() As Boolean
            Return Me.IsNull(Me.tableSalPross1.OthersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOthersNull()
            Me(Me.tableSalPross1.OthersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDedTotalNull() As Boolean
            Return Me.IsNull(Me.tableSalPross1.DedTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDedTotalNull()
            Me(Me.tableSalPross1.DedTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOTHoursNull() As Boolean
            Return Me.IsNull(Me.tableSalPross1.OTHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOTHoursNull()
            Me(Me.tableSalPross1.OTHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOTRateNull() As Boolean
            Return Me.IsNull(Me.tableSalPross1.OTRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOTRateNull()
            Me(Me.tableSalPross1.OTRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmountNull() As Boolean
            Return Me.IsNull(Me.tableSalPross1.AmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmountNull()
            Me(Me.tableSalPross1.AmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBonusNull() As Boolean
            Return Me.IsNull(Me.tableSalPross1.BonusColumn)
        End Function
        
    End Class
    
End Class
