' Adds to ModBusDevDesc an enumeration of its configuration coils, numbered in declaration order
' starting at zero.
Partial Public Class ModBusDevDesc
    Implements IDevDesc

#Region "CONFIG DI"
    ''' <summary>
    ''' Only the first member has an explicit value, and each later one is one more than the member
    ''' before it, so inserting or reordering a member shifts every value after it.
    ''' </summary>
    Public Enum T_ADDRESS_CONFIGCOILS
        MB_SHOW_TEMP_CC = 0
        MB_SHOW_HUMI_CC
        MB_TEMPERATURE_RESOLUTION_CC
        MB_HUMIDITY_RESOLUTION_CC
        MB_BUTTON_ENABLE_DEV_CC
        MB_TEMPERATURE_UNIT_CC
        MB_SHOW_FAN_STAGE_RESET_CC
        MB_SHOW_OCCUPANCY_RESET_CC
        MB_SHOW_LINE_A_CC
        MB_SHOW_LINE_B_CC
        MB_SHOW_LINE_C_CC
        MB_SHOW_LINE_D_CC
        MB_SHOW_LINE_E_CC
        MB_SHOW_AUTO_FAN_STAGE_CC
        ''' <summary>
        ''' The six external values each take a resolution/show pair, running from 14 through 25.
        ''' </summary>
        MB_RESOLUTION_EXT_VALUE1_CC
        MB_SHOW_EXT_VALUE1_CC
        MB_RESOLUTION_EXT_VALUE2_CC
        MB_SHOW_EXT_VALUE2_CC
        MB_RESOLUTION_EXT_VALUE3_CC
        MB_SHOW_EXT_VALUE3_CC
        MB_RESOLUTION_EXT_VALUE4_CC
        MB_SHOW_EXT_VALUE4_CC
        MB_RESOLUTION_EXT_VALUE5_CC
        MB_SHOW_EXT_VALUE5_CC
        MB_RESOLUTION_EXT_VALUE6_CC
        MB_SHOW_EXT_VALUE6_CC
        ''' <summary>
        ''' Each of the six setpoints takes a block of four, so setpoint n starts at 26 + 4*(n-1);
        ''' setpoint 3 starts at 34.
        ''' </summary>
        MB_RESOLUTION_SETP1_CC
        MB_MODIFY_SETP1_CC
        MB_SHOW_EFF_SETP1_CC
        MB_SHOW_OFFS_SETP1_CC
        MB_RESOLUTION_SETP2_CC
        MB_MODIFY_SETP2_CC
        MB_SHOW_EFF_SETP2_CC
        MB_SHOW_OFFS_SETP2_CC
        MB_RESOLUTION_SETP3_CC
        MB_MODIFY_SETP3_CC
        MB_SHOW_EFF_SETP3_CC
        MB_SHOW_OFFS_SETP3_CC
        MB_RESOLUTION_SETP4_CC
        MB_MODIFY_SETP4_CC
        MB_SHOW_EFF_SETP4_CC
        MB_SHOW_OFFS_SETP4_CC
        MB_RESOLUTION_SETP5_CC
        MB_MODIFY_SETP5_CC
        MB_SHOW_EFF_SETP5_CC
        MB_SHOW_OFFS_SETP5_CC
        MB_RESOLUTION_SETP6_CC
        MB_MODIFY_SETP6_CC
        MB_SHOW_EFF_SETP6_CC
        MB_SHOW_OFFS_SETP6_CC
        MB_SHOW_INDEX_CC
        MB_SHOW_INDEX0_CC
        ''' <summary>
        ''' This is 52, one past the last real member, which equals the number of members before it.
        ''' </summary>
        CONFIGCOILS_END
    End Enum

#End Region

End Class
