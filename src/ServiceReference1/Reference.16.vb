Namespace ServiceReference1

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    <System.Runtime.Serialization.DataContractAttribute(Name:="PropertyCodeNameEnum", [Namespace]:="http://schemas.datacontract.org/2004/07/ZALNOLIA.B2B.WCF.BTLWCFB2BServices")>  _
    Public Enum PropertyCodeNameEnum As Integer
        
        '''<remarks/>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PaidSalaryWithMax = 0
        
        '''<remarks/>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PaidSalary = 1
        
        '''<remarks/>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        AdditionalPaidSalary = 2
        
        '''<remarks/>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        UnNotificationAmount = 3
        
        '''<remarks/>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        AdaptationAmount = 4
        
        '''<remarks/>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        EmployeeType = 5
        
        '''<remarks/>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PercentageJobPart = 6
        
        '''<remarks/>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        MonthWorkingPaydDays = 7
        
        '''<remarks/>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        MonthWorkingDays = 8
        
        '''<remarks/>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        DailyRequiredHours = 9
        
        '''<remarks/>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        MonthWorkingHours = 10
        
        '''<remarks/>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        MonthAdditionalWorkingHours = 11
        
        '''<remarks/>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        TimeValue = 12
        
        '''<remarks/>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        WeekEmployingDays = 13
        
        '''<remarks/>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        IsShiftJob = 14
        
        '''<remarks/>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PaidVacationDaysOrHoures = 15
        
        '''<remarks/>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PaidVacationAmount = 16
        
        '''<remarks/>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ExchangeVacationAmount = 17
        
        '''<remarks/>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        RedemptionVacationAmount = 18
        
        '''<remarks/>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        RemainingVacationDaysOrHoures = 19
        
        '''<remarks/>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        SeverancePackage = 20
        
        '''<remarks/>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PaidIllnessDaysOrHoures = 21
        
        '''<remarks/>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PaidIllnessAmount = 22
        
        '''<remarks/>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        RemainingIllnessDaysOrHoures = 23
        
        '''<remarks/>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        DBEmployee = 24
        
        '''<remarks/>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        DBHEmployee = 25
        
        '''<remarks/>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        DBBusiness = 26
        
        '''<remarks/>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        AdditionalJob = 27
        
        '''<remarks/>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ControllingHolder = 28
        
        '''<remarks/>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PopulationCode = 29
        
        '''<remarks/>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        AbsenceDaysOrHoures = 30
        
        '''<remarks/>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        AbsenceAmount = 31
        
        '''<remarks/>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        UnsuitabilityHours = 32
        
        '''<remarks/>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        EmploymentTerminationCode = 33
        
        '''<remarks/>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Miluim = 34
        
        '''<remarks/>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        DemeyPegiaa = 35
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    <System.Runtime.Serialization.DataContractAttribute(Name:="UnitCodeEnum", [Namespace]:="http://schemas.datacontract.org/2004/07/ZALNOLIA.B2B.WCF.BTLWCFB2BServices")>  _
    Public Enum UnitCodeEnum As Integer
        
        '''<remarks/>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        zEmpty = 0
        
        '''<remarks/>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Irrelevant = 1
        
        '''<remarks/>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NewShekel = 2
        
        '''<remarks/>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Percentage = 3
        
        '''<remarks/>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Years = 4
        
        '''<remarks/>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Months = 5
        
        '''<remarks/>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Weeks = 6
        
        '''<remarks/>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Days = 7
        
        '''<remarks/>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Hours = 8
        
        '''<remarks/>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Minits = 9
    End Enum

End Namespace
