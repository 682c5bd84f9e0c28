Option Strict Off
Option Explicit On

Namespace gp
Partial Public Class gpDataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class viewinvestRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property State() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewinvest.StateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'State' in table 'viewinvest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewinvest.StateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IspnameNull() As Boolean
            Return Me.IsNull(Me.tableviewinvest.pnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetpnameNull()
            Me(Me.tableviewinvest.pnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsinvestigatorNull() As Boolean
            Return Me.IsNull(Me.tableviewinvest.investigatorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetinvestigatorNull()
            Me(Me.tableviewinvest.investigatorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsinvestigationNull() As Boolean
            Return Me.IsNull(Me.tableviewinvest.investigationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetinvestigationNull()
            Me(Me.tableviewinvest.investigationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsremarkNull() As Boolean
            Return Me.IsNull(Me.tableviewinvest.remarkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetremarkNull()
            Me(Me.tableviewinvest.remarkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAddressNull() As Boolean
            Return Me.IsNull(Me.tableviewinvest.AddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAddressNull()
            Me(Me.tableviewinvest.AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCityTownVillageNull() As Boolean
            Return Me.IsNull(Me.tableviewinvest.CityTownVillageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCityTownVillageNull()
            Me(Me.tableviewinvest.CityTownVillageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsVisitDateNull() As Boolean
            Return Me.IsNull(Me.tableviewinvest.VisitDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetVisitDateNull()
            Me(Me.tableviewinvest.VisitDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableviewinvest.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNameNull()
            Me(Me.tableviewinvest.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDegreeNull() As Boolean
            Return Me.IsNull(Me.tableviewinvest.DegreeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDegreeNull()
            Me(Me.tableviewinvest.DegreeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsRegNoNull() As Boolean
            Return Me.IsNull(Me.tableviewinvest.RegNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetRegNoNull()
            Me(Me.tableviewinvest.RegNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAgeNull() As Boolean
            Return Me.IsNull(Me.tableviewinvest.AgeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAgeNull()
            Me(Me.tableviewinvest.AgeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGenderNull() As Boolean
            Return Me.IsNull(Me.tableviewinvest.GenderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGenderNull()
            Me(Me.tableviewinvest.GenderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsContactNoNull() As Boolean
            Return Me.IsNull(Me.tableviewinvest.ContactNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetContactNoNull()
            Me(Me.tableviewinvest.ContactNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsExpr1Null() As Boolean
            Return Me.IsNull(Me.tableviewinvest.Expr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetExpr1Null()
            Me(Me.tableviewinvest.Expr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsExpr2Null() As Boolean
            Return Me.IsNull(Me.tableviewinvest.Expr2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetExpr2Null()
            Me(Me.tableviewinvest.Expr2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsStateNull() As Boolean
            Return Me.IsNull(Me.tableviewinvest.StateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetStateNull()
            Me(Me.tableviewinvest.StateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class viewvitalsRow
        Inherits Global.System.Data.DataRow
        
        Private tableviewvitals As viewvitalsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableviewvitals = CType(Me.Table,viewvitalsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property pid() As Integer
            Get
                Return CType(Me(Me.tableviewvitals.pidColumn),Integer)
            End Get
            Set
                Me(Me.tableviewvitals.pidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property visitdate() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewvitals.visitdateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'visitdate' in table 'viewvitals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewvitals.visitdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Height() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewvitals.HeightColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Height' in table 'viewvitals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewvitals.HeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Weight() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewvitals.WeightColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Weight' in table 'viewvitals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewvitals.WeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BMI() As Double
            Get
                Try 
                    Return CType(Me(Me.tableviewvitals.BMIColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BMI' in table 'viewvitals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewvitals.BMIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Pressure() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewvitals.PressureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pressure' in table 'viewvitals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewvitals.PressureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Temp() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewvitals.TempColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Temp' in table 'viewvitals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewvitals.TempColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Plus() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewvitals.PlusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Plus' in table 'viewvitals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewvitals.PlusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Resp() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewvitals.RespColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Resp' in table 'viewvitals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewvitals.RespColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Weist() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewvitals.WeistColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Weist' in table 'viewvitals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewvitals.WeistColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Hip() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewvitals.HipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hip' in table 'viewvitals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewvitals.HipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property spo2() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewvitals.spo2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'spo2' in table 'viewvitals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewvitals.spo2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PatientName() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewvitals.PatientNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PatientName' in table 'viewvitals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewvitals.PatientNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property appetite() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewvitals.appetiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'appetite' in table 'viewvitals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewvitals.appetiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property thirst() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewvitals.thirstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'thirst' in table 'viewvitals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewvitals.thirstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property stool() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewvitals.stoolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stool' in table 'viewvitals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewvitals.stoolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property urine() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewvitals.urineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'urine' in table 'viewvitals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewvitals.urineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property waist() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewvitals.waistColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'waist' in table 'viewvitals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewvitals.waistColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property chest() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewvitals.chestColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chest' in table 'viewvitals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewvitals.chestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property abdomen() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewvitals.abdomenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'abdomen' in table 'viewvitals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewvitals.abdomenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property thigh() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewvitals.thighColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'thigh' in table 'viewvitals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewvitals.thighColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property midarm() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewvitals.midarmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'midarm' in table 'viewvitals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewvitals.midarmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property fbs() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewvitals.fbsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fbs' in table 'viewvitals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewvitals.fbsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ppbs() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewvitals.ppbsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ppbs' in table 'viewvitals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewvitals.ppbsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property tsh() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewvitals.tshColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tsh' in table 'viewvitals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewvitals.tshColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property sleep() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewvitals.sleepColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sleep' in table 'viewvitals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewvitals.sleepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bowel() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewvitals.bowelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bowel' in table 'viewvitals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewvitals.bowelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bladder() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewvitals.bladderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bladder' in table 'viewvitals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewvitals.bladderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property pallor() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewvitals.pallorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pallor' in table 'viewvitals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewvitals.pallorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property icterus() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewvitals.icterusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'icterus' in table 'viewvitals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewvitals.icterusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property koiloncyhia() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewvitals.koiloncyhiaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'koiloncyhia' in table 'viewvitals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewvitals.koiloncyhiaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property clubbing() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewvitals.clubbingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'clubbing' in table 'viewvitals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewvitals.clubbingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property edema() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewvitals.edemaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'edema' in table 'viewvitals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewvitals.edemaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property lymphadenopathy() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewvitals.lymphadenopathyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lymphadenopathy' in table 'viewvitals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewvitals.lymphadenopathyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property visitid() As Long
            Get
                Return CType(Me(Me.tableviewvitals.visitidColumn),Long)
            End Get
            Set
                Me(Me.tableviewvitals.visitidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property pfer() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewvitals.pferColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pfer' in table 'viewvitals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewvitals.pferColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property dpfer() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewvitals.dpferColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dpfer' in table 'viewvitals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewvitals.dpferColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsvisitdateNull() As Boolean
            Return Me.IsNull(Me.tableviewvitals.visitdateColumn)
        End Function
        
    End Class
    
End Class
End Namespace
