Partial Public Class ModBusDevDesc
    Implements IDevDesc

#Region "CONFIG REGISTERS"
    ''' <summary>
    ''' Configuration register addresses, counted up from 0 by position like the other address
    ''' enums. The order follows the parameter template (MBParameterTemplate): Common, LCD,
    ''' Setpoints, ExternalValues, Occupancy, FanCoils, Buttons, Inputs, Controllers, and within
    ''' each section the order of its cp* fields, taking only fields a panel shows (messages have
    ''' their own block at 512). Title characters 5 to 14 of the external values, which their panel
    ''' enables only from firmware 6935 on, follow at the end. The template holds more fields than
    ''' 4 to 371 has room for, so the last eight (from MB_CTR6_FAN_STAGE3_HEAT_CR, 372, on)
    ''' and the title block are read and written only from firmware 6935 on (END_CONFIGREG).
    ''' </summary>
    Public Enum T_ADDRESS_CONFIGREG
        ' 0: 0..3: read-only identification (reads start at 0, writes at 4)
        MB_FIRMWARE_CR = 0
        ''' <summary>
        ''' Gets the value 1 by position, because only MB_FIRMWARE_CR carries an explicit value.
        ''' Every later member is one above the member before it, so inserting or deleting a member
        ''' moves the address of every member that follows.
        ''' </summary>
        MB_DEVICE_TYPE_CR
        ''' <summary>
        ''' Value 2, the last identification word with a control. AnalyzeConfiguration shows it in
        ''' tbParaVersionIn, and ReadConfiguration reads it back from there.
        ''' </summary>
        MB_PARA_VERSION_CR
        ''' <summary>
        ''' Value 3. Neither AnalyzeConfiguration nor ReadConfiguration has a Case for it: a
        ''' received word here is dropped, and ReadConfiguration returns 0 in its place. It still
        ''' takes up a position, which is why MB_IO_VERSION_CR lands on 4.
        ''' </summary>
        MB_RESERVED_CR
        ' 4: Common
        MB_IO_VERSION_CR
        ''' <summary>
        ''' Value 5, one above MB_IO_VERSION_CR at 4.
        ''' </summary>
        MB_LOCATION_CR
        ''' <summary>
        ''' Value 6.
        ''' </summary>
        MB_MIN_RESP_TIME_CR
        ''' <summary>
        ''' Value 7. It and the next two are held in cbDateDisplay, cbTimeDisplay and cbTimeMode.
        ''' </summary>
        MB_DATE_DISPLAY_CR
        MB_TIME_DISPLAY_CR
        MB_TIME_MODE_CR
        ''' <summary>
        ''' Value 10.
        ''' </summary>
        MB_DEV_ROTATE_CR
        MB_BUTTON_VOLUME_CR
        MB_LOCK_EXT_CR
        ''' <summary>
        ''' Value 13, followed by the humidity offset at 14.
        ''' </summary>
        MB_TEMP_OFFSET_CR
        MB_HUMID_OFFSET_CR
        ''' <summary>
        ''' Value 15.
        ''' </summary>
        MB_PASS_CODE_CR
        MB_MODE_MENU_CR
        ''' <summary>
        ''' Value 17, the last Common register. 4 through 17 is 14 registers, which puts the first
        ''' LCD register at 18.
        ''' </summary>
        MB_MODE_RESET_CR
        ' 18: LCD
        MB_LCD_BG_COLOR_CR
        ''' <summary>
        ''' Value 19.
        ''' </summary>
        MB_LCD_CONTRAST_CR
        MB_LCD_BG_STANDARD_CR
        MB_LCD_BG_IDLE_CR
        ''' <summary>
        ''' Value 22. The three background values (20 to 22) come before the three font background
        ''' values (23 to 25), in the same standard, idle, standby order.
        ''' </summary>
        MB_LCD_BG_STANDBY_CR
        MB_LCD_FONT_BG_STANDARD_CR
        MB_LCD_FONT_BG_IDLE_CR
        ''' <summary>
        ''' Value 25.
        ''' </summary>
        MB_LCD_FONT_BG_STANDBY_CR
        MB_LCD_NR_SUB_MENU_CR
        MB_LCD_UPDATE_DISPLAY_CR
        MB_LCD_CLEAN_TIME_CR
        ''' <summary>
        ''' Value 29. The timing registers run from 28 to 33.
        ''' </summary>
        MB_LCD_IDLE_TIME_CR
        MB_LCD_STANDBY_TIME_CR
        MB_LCD_MENU_MODE_TIME_CR
        MB_LCD_DIRECT_MODE_TIME_CR
        MB_LCD_TIME_SUB_MENU_CR
        ''' <summary>
        ''' Value 34, the last LCD register. 18 through 34 is 17 registers, so setpoints begin at
        ''' 35.
        ''' </summary>
        MB_LCD_STANDARD_SCREEN_CR
        ' 35: Setpoints 1 to 6, 11 each
        MB_SETP1_UPPER_RANGE_CR
        ''' <summary>
        ''' Value 36. Each setpoint has 11 registers: upper range, lower range, step size, base,
        ''' three unit characters and four title characters. Field k of setpoint n therefore sits at
        ''' 35 + 11 × (n − 1) + k.
        ''' </summary>
        MB_SETP1_LOWER_RANGE_CR
        MB_SETP1_STEP_SIZE_CR
        MB_SETP1_BASE_CR
        ''' <summary>
        ''' Value 39, offset 4. The unit characters take offsets 4 to 6.
        ''' </summary>
        MB_SETP1_UNIT_CHAR1_CR
        MB_SETP1_UNIT_CHAR2_CR
        MB_SETP1_UNIT_CHAR3_CR
        ''' <summary>
        ''' Value 42, offset 7. Title characters take offsets 7 to 10.
        ''' </summary>
        MB_SETP1_TITLE1_CR
        MB_SETP1_TITLE2_CR
        MB_SETP1_TITLE3_CR
        ''' <summary>
        ''' Value 45, offset 10, the last register of setpoint 1.
        ''' </summary>
        MB_SETP1_TITLE4_CR
        ''' <summary>
        ''' Value 46 = 35 + 11, the first register of setpoint 2.
        ''' </summary>
        MB_SETP2_UPPER_RANGE_CR
        MB_SETP2_LOWER_RANGE_CR
        MB_SETP2_STEP_SIZE_CR
        ''' <summary>
        ''' Value 49, offset 3 of setpoint 2.
        ''' </summary>
        MB_SETP2_BASE_CR
        MB_SETP2_UNIT_CHAR1_CR
        MB_SETP2_UNIT_CHAR2_CR
        MB_SETP2_UNIT_CHAR3_CR
        ''' <summary>
        ''' Value 53, offset 7 of setpoint 2.
        ''' </summary>
        MB_SETP2_TITLE1_CR
        MB_SETP2_TITLE2_CR
        MB_SETP2_TITLE3_CR
        ''' <summary>
        ''' Value 56, the last register of setpoint 2.
        ''' </summary>
        MB_SETP2_TITLE4_CR
        ''' <summary>
        ''' Value 57 = 35 + 22.
        ''' </summary>
        MB_SETP3_UPPER_RANGE_CR
        MB_SETP3_LOWER_RANGE_CR
        MB_SETP3_STEP_SIZE_CR
        MB_SETP3_BASE_CR
        MB_SETP3_UNIT_CHAR1_CR
        MB_SETP3_UNIT_CHAR2_CR
        MB_SETP3_UNIT_CHAR3_CR
        MB_SETP3_TITLE1_CR
        MB_SETP3_TITLE2_CR
        MB_SETP3_TITLE3_CR
        ''' <summary>
        ''' Value 67, the last register of setpoint 3.
        ''' </summary>
        MB_SETP3_TITLE4_CR
        ''' <summary>
        ''' Value 68 = 35 + 33.
        ''' </summary>
        MB_SETP4_UPPER_RANGE_CR
        MB_SETP4_LOWER_RANGE_CR
        MB_SETP4_STEP_SIZE_CR
        MB_SETP4_BASE_CR
        MB_SETP4_UNIT_CHAR1_CR
        MB_SETP4_UNIT_CHAR2_CR
        MB_SETP4_UNIT_CHAR3_CR
        MB_SETP4_TITLE1_CR
        MB_SETP4_TITLE2_CR
        MB_SETP4_TITLE3_CR
        ''' <summary>
        ''' Value 78.
        ''' </summary>
        MB_SETP4_TITLE4_CR
        ''' <summary>
        ''' Value 79 = 35 + 44.
        ''' </summary>
        MB_SETP5_UPPER_RANGE_CR
        MB_SETP5_LOWER_RANGE_CR
        MB_SETP5_STEP_SIZE_CR
        MB_SETP5_BASE_CR
        MB_SETP5_UNIT_CHAR1_CR
        MB_SETP5_UNIT_CHAR2_CR
        MB_SETP5_UNIT_CHAR3_CR
        MB_SETP5_TITLE1_CR
        MB_SETP5_TITLE2_CR
        MB_SETP5_TITLE3_CR
        ''' <summary>
        ''' Value 89.
        ''' </summary>
        MB_SETP5_TITLE4_CR
        ''' <summary>
        ''' Value 90 = 35 + 55.
        ''' </summary>
        MB_SETP6_UPPER_RANGE_CR
        MB_SETP6_LOWER_RANGE_CR
        MB_SETP6_STEP_SIZE_CR
        MB_SETP6_BASE_CR
        MB_SETP6_UNIT_CHAR1_CR
        MB_SETP6_UNIT_CHAR2_CR
        MB_SETP6_UNIT_CHAR3_CR
        ''' <summary>
        ''' Value 97, offset 7 of setpoint 6.
        ''' </summary>
        MB_SETP6_TITLE1_CR
        MB_SETP6_TITLE2_CR
        MB_SETP6_TITLE3_CR
        ''' <summary>
        ''' Value 100, the last setpoint register. 6 × 11 = 66 registers from 35 end at 100, so
        ''' external values start at 101.
        ''' </summary>
        MB_SETP6_TITLE4_CR
        ' 101: External values 1 to 6, 7 each
        MB_EXT_VALUE1_UNIT_CHAR1_CR
        ''' <summary>
        ''' Value 102. Each external value has 7 registers here: three unit characters at offsets 0
        ''' to 2 and title characters 1 to 4 at offsets 3 to 6. Field k of value n sits at 101 + 7 ×
        ''' (n − 1) + k.
        ''' </summary>
        MB_EXT_VALUE1_UNIT_CHAR2_CR
        MB_EXT_VALUE1_UNIT_CHAR3_CR
        ''' <summary>
        ''' Value 104, title character 1 of external value 1. Characters 5 to 14 of the same title
        ''' sit in the block at 380, so a whole title spans two separate address ranges.
        ''' </summary>
        MB_EXT_VALUE1_TITLE1_CR
        MB_EXT_VALUE1_TITLE2_CR
        MB_EXT_VALUE1_TITLE3_CR
        ''' <summary>
        ''' Value 107, the last register of external value 1 in this block.
        ''' </summary>
        MB_EXT_VALUE1_TITLE4_CR
        ''' <summary>
        ''' Value 108 = 101 + 7.
        ''' </summary>
        MB_EXT_VALUE2_UNIT_CHAR1_CR
        MB_EXT_VALUE2_UNIT_CHAR2_CR
        MB_EXT_VALUE2_UNIT_CHAR3_CR
        ''' <summary>
        ''' Value 111, title character 1 of external value 2.
        ''' </summary>
        MB_EXT_VALUE2_TITLE1_CR
        MB_EXT_VALUE2_TITLE2_CR
        MB_EXT_VALUE2_TITLE3_CR
        MB_EXT_VALUE2_TITLE4_CR
        ''' <summary>
        ''' Value 115 = 101 + 14.
        ''' </summary>
        MB_EXT_VALUE3_UNIT_CHAR1_CR
        MB_EXT_VALUE3_UNIT_CHAR2_CR
        MB_EXT_VALUE3_UNIT_CHAR3_CR
        MB_EXT_VALUE3_TITLE1_CR
        MB_EXT_VALUE3_TITLE2_CR
        MB_EXT_VALUE3_TITLE3_CR
        MB_EXT_VALUE3_TITLE4_CR
        ''' <summary>
        ''' Value 122 = 101 + 21.
        ''' </summary>
        MB_EXT_VALUE4_UNIT_CHAR1_CR
        MB_EXT_VALUE4_UNIT_CHAR2_CR
        MB_EXT_VALUE4_UNIT_CHAR3_CR
        MB_EXT_VALUE4_TITLE1_CR
        MB_EXT_VALUE4_TITLE2_CR
        MB_EXT_VALUE4_TITLE3_CR
        MB_EXT_VALUE4_TITLE4_CR
        ''' <summary>
        ''' Value 129 = 101 + 28.
        ''' </summary>
        MB_EXT_VALUE5_UNIT_CHAR1_CR
        MB_EXT_VALUE5_UNIT_CHAR2_CR
        MB_EXT_VALUE5_UNIT_CHAR3_CR
        MB_EXT_VALUE5_TITLE1_CR
        MB_EXT_VALUE5_TITLE2_CR
        MB_EXT_VALUE5_TITLE3_CR
        MB_EXT_VALUE5_TITLE4_CR
        ''' <summary>
        ''' Value 136 = 101 + 35.
        ''' </summary>
        MB_EXT_VALUE6_UNIT_CHAR1_CR
        MB_EXT_VALUE6_UNIT_CHAR2_CR
        MB_EXT_VALUE6_UNIT_CHAR3_CR
        MB_EXT_VALUE6_TITLE1_CR
        MB_EXT_VALUE6_TITLE2_CR
        MB_EXT_VALUE6_TITLE3_CR
        ''' <summary>
        ''' Value 142, the last register of this block. 6 × 7 = 42 registers from 101 end at 142, so
        ''' occupancy starts at 143.
        ''' </summary>
        MB_EXT_VALUE6_TITLE4_CR
        ' 143: Occupancy
        MB_OCCUPANCY_LOWERING_VALUE_CR
        ''' <summary>
        ''' Value 144.
        ''' </summary>
        MB_OCCUPANCY_RESET_CR
        ''' <summary>
        ''' Value 145.
        ''' </summary>
        MB_OCCUPANCY_USE_SETP_OFFS_CR
        ''' <summary>
        ''' Value 146, the last occupancy register. 143 to 146 is four registers, so the fan coil
        ''' starts at 147.
        ''' </summary>
        MB_OCCUPANCY_BYPASS_CR
        ' 147: Fan coil (cpFanOffAutoOnly has no control and no register)
        MB_FAN_COIL_LOWEST_STAGE_CR
        ''' <summary>
        ''' Value 148.
        ''' </summary>
        MB_FAN_COIL_STAGES_CR
        ''' <summary>
        ''' Value 149, the last fan coil register, so the buttons start at 150.
        ''' </summary>
        MB_FAN_COIL_STAGE_RESET_CR
        ' 150: Buttons: one word each, channel in the high byte (buttons 2 and 3 have none)
        MB_CLIP_CR
        ''' <summary>
        ''' Value 151. Buttons 2 and 3 have no member, so the next member is button 4 at 152.
        ''' </summary>
        MB_BUTTON1_CR
        ''' <summary>
        ''' Value 152. From here on, button k sits at 148 + k; for example, button 10 is 158.
        ''' </summary>
        MB_BUTTON4_CR
        MB_BUTTON5_CR
        MB_BUTTON6_CR
        MB_BUTTON7_CR
        MB_BUTTON8_CR
        ''' <summary>
        ''' Value 157 = 148 + 9.
        ''' </summary>
        MB_BUTTON9_CR
        MB_BUTTON10_CR
        MB_BUTTON11_CR
        MB_BUTTON12_CR
        MB_BUTTON13_CR
        MB_BUTTON14_CR
        ''' <summary>
        ''' Value 163 = 148 + 15.
        ''' </summary>
        MB_BUTTON15_CR
        MB_BUTTON16_CR
        MB_BUTTON17_CR
        MB_BUTTON18_CR
        MB_BUTTON19_CR
        ''' <summary>
        ''' Value 168 = 148 + 20.
        ''' </summary>
        MB_BUTTON20_CR
        MB_BUTTON21_CR
        MB_BUTTON22_CR
        MB_BUTTON23_CR
        MB_BUTTON24_CR
        ''' <summary>
        ''' Value 173 = 148 + 25.
        ''' </summary>
        MB_BUTTON25_CR
        MB_BUTTON26_CR
        MB_BUTTON27_CR
        MB_BUTTON28_CR
        MB_BUTTON29_CR
        MB_BUTTON30_CR
        ''' <summary>
        ''' Value 179 = 148 + 31, the last button register. The clip word and 29 buttons fill 150 to
        ''' 179, so inputs start at 180.
        ''' </summary>
        MB_BUTTON31_CR
        ' 180: Inputs
        MB_INPUT1_MODE_CR
        ''' <summary>
        ''' Value 181. The four modes (180 to 183) come first and the four functions (184 to 187)
        ''' follow, so an input's function is 4 above its mode.
        ''' </summary>
        MB_INPUT2_MODE_CR
        MB_INPUT3_MODE_CR
        MB_INPUT4_MODE_CR
        ''' <summary>
        ''' Value 184, the function of input 1, four above MB_INPUT1_MODE_CR at 180.
        ''' </summary>
        MB_INPUT1_FUNCTION_CR
        MB_INPUT2_FUNCTION_CR
        MB_INPUT3_FUNCTION_CR
        ''' <summary>
        ''' Value 187, the last input register.
        ''' </summary>
        MB_INPUT4_FUNCTION_CR
        ' 188: Controllers 1 to 6, 32 each
        MB_CTR1_BASE_SETPOINT_RESET_CR
        ''' <summary>
        ''' Value 189. Each controller has 32 registers in the same field order, so field k of
        ''' controller n sits at 188 + 32 × (n − 1) + k.
        ''' </summary>
        MB_CTR1_LOWERING_STANDBY_CR
        MB_CTR1_LOWERING_UNOCCUP_CR
        MB_CTR1_DEAD_BAND_CR
        MB_CTR1_ANTI_FREEZE_CR
        ''' <summary>
        ''' Value 193, offset 5.
        ''' </summary>
        MB_CTR1_CONTROLLER_MODE_CR
        MB_CTR1_OCCUP_SELECTION_CR
        MB_CTR1_VALUE_SELECTION_CR
        MB_CTR1_SETPOINT_SELECTION_CR
        MB_CTR1_HOLD_OFF_SELECTION_CR
        ''' <summary>
        ''' Value 198, offset 10.
        ''' </summary>
        MB_CTR1_PWM_CYCLE_CR
        MB_CTR1_LOWERING_DELAY_CR
        MB_CTR1_MIN_ON_TIME_CR
        MB_CTR1_MIN_MAX_MODE_CR
        MB_CTR1_SYMBOL_HEAT_COOL_CR
        ''' <summary>
        ''' Value 203, offset 15.
        ''' </summary>
        MB_CTR1_SHOW_DEWPOINT_CR
        MB_CTR1_FAN_STAGES_CR
        MB_CTR1_FAN_IS_MAIN_CR
        ''' <summary>
        ''' Value 206, offset 18. The heating group (offsets 18 to 24) and the cooling group (25 to
        ''' 31) each hold Xp, Tn, Y min, Y max, then fan stages 1 to 3.
        ''' </summary>
        MB_CTR1_XP_HEAT_CR
        MB_CTR1_TN_HEAT_CR
        MB_CTR1_Y_MIN_HEAT_CR
        MB_CTR1_Y_MAX_HEAT_CR
        MB_CTR1_FAN_STAGE1_HEAT_CR
        MB_CTR1_FAN_STAGE2_HEAT_CR
        MB_CTR1_FAN_STAGE3_HEAT_CR
        ''' <summary>
        ''' Value 213, offset 25, seven above MB_CTR1_XP_HEAT_CR.
        ''' </summary>
        MB_CTR1_XP_COOL_CR
        MB_CTR1_TN_COOL_CR
        MB_CTR1_Y_MIN_COOL_CR
        MB_CTR1_Y_MAX_COOL_CR
        MB_CTR1_FAN_STAGE1_COOL_CR
        MB_CTR1_FAN_STAGE2_COOL_CR
        ''' <summary>
        ''' Value 219 = 188 + 31, the last register of controller 1.
        ''' </summary>
        MB_CTR1_FAN_STAGE3_COOL_CR
        ''' <summary>
        ''' Value 220 = 188 + 32.
        ''' </summary>
        MB_CTR2_BASE_SETPOINT_RESET_CR
        MB_CTR2_LOWERING_STANDBY_CR
        MB_CTR2_LOWERING_UNOCCUP_CR
        MB_CTR2_DEAD_BAND_CR
        MB_CTR2_ANTI_FREEZE_CR
        MB_CTR2_CONTROLLER_MODE_CR
        MB_CTR2_OCCUP_SELECTION_CR
        MB_CTR2_VALUE_SELECTION_CR
        MB_CTR2_SETPOINT_SELECTION_CR
        MB_CTR2_HOLD_OFF_SELECTION_CR
        MB_CTR2_PWM_CYCLE_CR
        MB_CTR2_LOWERING_DELAY_CR
        MB_CTR2_MIN_ON_TIME_CR
        MB_CTR2_MIN_MAX_MODE_CR
        MB_CTR2_SYMBOL_HEAT_COOL_CR
        MB_CTR2_SHOW_DEWPOINT_CR
        ''' <summary>
        ''' Value 236 = 220 + 16.
        ''' </summary>
        MB_CTR2_FAN_STAGES_CR
        MB_CTR2_FAN_IS_MAIN_CR
        MB_CTR2_XP_HEAT_CR
        MB_CTR2_TN_HEAT_CR
        MB_CTR2_Y_MIN_HEAT_CR
        MB_CTR2_Y_MAX_HEAT_CR
        MB_CTR2_FAN_STAGE1_HEAT_CR
        MB_CTR2_FAN_STAGE2_HEAT_CR
        MB_CTR2_FAN_STAGE3_HEAT_CR
        MB_CTR2_XP_COOL_CR
        MB_CTR2_TN_COOL_CR
        MB_CTR2_Y_MIN_COOL_CR
        MB_CTR2_Y_MAX_COOL_CR
        MB_CTR2_FAN_STAGE1_COOL_CR
        MB_CTR2_FAN_STAGE2_COOL_CR
        MB_CTR2_FAN_STAGE3_COOL_CR
        ''' <summary>
        ''' Value 252 = 188 + 64.
        ''' </summary>
        MB_CTR3_BASE_SETPOINT_RESET_CR
        MB_CTR3_LOWERING_STANDBY_CR
        MB_CTR3_LOWERING_UNOCCUP_CR
        MB_CTR3_DEAD_BAND_CR
        MB_CTR3_ANTI_FREEZE_CR
        MB_CTR3_CONTROLLER_MODE_CR
        MB_CTR3_OCCUP_SELECTION_CR
        MB_CTR3_VALUE_SELECTION_CR
        MB_CTR3_SETPOINT_SELECTION_CR
        MB_CTR3_HOLD_OFF_SELECTION_CR
        MB_CTR3_PWM_CYCLE_CR
        MB_CTR3_LOWERING_DELAY_CR
        MB_CTR3_MIN_ON_TIME_CR
        MB_CTR3_MIN_MAX_MODE_CR
        MB_CTR3_SYMBOL_HEAT_COOL_CR
        MB_CTR3_SHOW_DEWPOINT_CR
        ''' <summary>
        ''' Value 268 = 252 + 16.
        ''' </summary>
        MB_CTR3_FAN_STAGES_CR
        MB_CTR3_FAN_IS_MAIN_CR
        MB_CTR3_XP_HEAT_CR
        MB_CTR3_TN_HEAT_CR
        MB_CTR3_Y_MIN_HEAT_CR
        MB_CTR3_Y_MAX_HEAT_CR
        MB_CTR3_FAN_STAGE1_HEAT_CR
        MB_CTR3_FAN_STAGE2_HEAT_CR
        MB_CTR3_FAN_STAGE3_HEAT_CR
        MB_CTR3_XP_COOL_CR
        MB_CTR3_TN_COOL_CR
        MB_CTR3_Y_MIN_COOL_CR
        MB_CTR3_Y_MAX_COOL_CR
        MB_CTR3_FAN_STAGE1_COOL_CR
        MB_CTR3_FAN_STAGE2_COOL_CR
        MB_CTR3_FAN_STAGE3_COOL_CR
        ''' <summary>
        ''' Value 284 = 188 + 96.
        ''' </summary>
        MB_CTR4_BASE_SETPOINT_RESET_CR
        MB_CTR4_LOWERING_STANDBY_CR
        MB_CTR4_LOWERING_UNOCCUP_CR
        MB_CTR4_DEAD_BAND_CR
        MB_CTR4_ANTI_FREEZE_CR
        MB_CTR4_CONTROLLER_MODE_CR
        MB_CTR4_OCCUP_SELECTION_CR
        MB_CTR4_VALUE_SELECTION_CR
        MB_CTR4_SETPOINT_SELECTION_CR
        MB_CTR4_HOLD_OFF_SELECTION_CR
        MB_CTR4_PWM_CYCLE_CR
        MB_CTR4_LOWERING_DELAY_CR
        MB_CTR4_MIN_ON_TIME_CR
        MB_CTR4_MIN_MAX_MODE_CR
        MB_CTR4_SYMBOL_HEAT_COOL_CR
        MB_CTR4_SHOW_DEWPOINT_CR
        ''' <summary>
        ''' Value 300 = 284 + 16.
        ''' </summary>
        MB_CTR4_FAN_STAGES_CR
        MB_CTR4_FAN_IS_MAIN_CR
        MB_CTR4_XP_HEAT_CR
        MB_CTR4_TN_HEAT_CR
        MB_CTR4_Y_MIN_HEAT_CR
        MB_CTR4_Y_MAX_HEAT_CR
        MB_CTR4_FAN_STAGE1_HEAT_CR
        MB_CTR4_FAN_STAGE2_HEAT_CR
        MB_CTR4_FAN_STAGE3_HEAT_CR
        MB_CTR4_XP_COOL_CR
        MB_CTR4_TN_COOL_CR
        MB_CTR4_Y_MIN_COOL_CR
        MB_CTR4_Y_MAX_COOL_CR
        MB_CTR4_FAN_STAGE1_COOL_CR
        MB_CTR4_FAN_STAGE2_COOL_CR
        MB_CTR4_FAN_STAGE3_COOL_CR
        ''' <summary>
        ''' Value 316 = 188 + 128.
        ''' </summary>
        MB_CTR5_BASE_SETPOINT_RESET_CR
        MB_CTR5_LOWERING_STANDBY_CR
        MB_CTR5_LOWERING_UNOCCUP_CR
        MB_CTR5_DEAD_BAND_CR
        MB_CTR5_ANTI_FREEZE_CR
        MB_CTR5_CONTROLLER_MODE_CR
        MB_CTR5_OCCUP_SELECTION_CR
        MB_CTR5_VALUE_SELECTION_CR
        MB_CTR5_SETPOINT_SELECTION_CR
        MB_CTR5_HOLD_OFF_SELECTION_CR
        MB_CTR5_PWM_CYCLE_CR
        MB_CTR5_LOWERING_DELAY_CR
        MB_CTR5_MIN_ON_TIME_CR
        MB_CTR5_MIN_MAX_MODE_CR
        MB_CTR5_SYMBOL_HEAT_COOL_CR
        MB_CTR5_SHOW_DEWPOINT_CR
        ''' <summary>
        ''' Value 332 = 316 + 16.
        ''' </summary>
        MB_CTR5_FAN_STAGES_CR
        MB_CTR5_FAN_IS_MAIN_CR
        MB_CTR5_XP_HEAT_CR
        MB_CTR5_TN_HEAT_CR
        MB_CTR5_Y_MIN_HEAT_CR
        MB_CTR5_Y_MAX_HEAT_CR
        MB_CTR5_FAN_STAGE1_HEAT_CR
        MB_CTR5_FAN_STAGE2_HEAT_CR
        MB_CTR5_FAN_STAGE3_HEAT_CR
        MB_CTR5_XP_COOL_CR
        MB_CTR5_TN_COOL_CR
        MB_CTR5_Y_MIN_COOL_CR
        MB_CTR5_Y_MAX_COOL_CR
        MB_CTR5_FAN_STAGE1_COOL_CR
        MB_CTR5_FAN_STAGE2_COOL_CR
        MB_CTR5_FAN_STAGE3_COOL_CR
        ''' <summary>
        ''' Value 348 = 188 + 160.
        ''' </summary>
        MB_CTR6_BASE_SETPOINT_RESET_CR
        MB_CTR6_LOWERING_STANDBY_CR
        MB_CTR6_LOWERING_UNOCCUP_CR
        MB_CTR6_DEAD_BAND_CR
        MB_CTR6_ANTI_FREEZE_CR
        MB_CTR6_CONTROLLER_MODE_CR
        MB_CTR6_OCCUP_SELECTION_CR
        MB_CTR6_VALUE_SELECTION_CR
        MB_CTR6_SETPOINT_SELECTION_CR
        MB_CTR6_HOLD_OFF_SELECTION_CR
        MB_CTR6_PWM_CYCLE_CR
        MB_CTR6_LOWERING_DELAY_CR
        MB_CTR6_MIN_ON_TIME_CR
        MB_CTR6_MIN_MAX_MODE_CR
        MB_CTR6_SYMBOL_HEAT_COOL_CR
        MB_CTR6_SHOW_DEWPOINT_CR
        ''' <summary>
        ''' Value 364 = 348 + 16.
        ''' </summary>
        MB_CTR6_FAN_STAGES_CR
        MB_CTR6_FAN_IS_MAIN_CR
        MB_CTR6_XP_HEAT_CR
        MB_CTR6_TN_HEAT_CR
        MB_CTR6_Y_MIN_HEAT_CR
        MB_CTR6_Y_MAX_HEAT_CR
        MB_CTR6_FAN_STAGE1_HEAT_CR
        MB_CTR6_FAN_STAGE2_HEAT_CR
        ''' <summary>
        ''' Offset 24 of controller 6, giving 348 + 24.
        ''' </summary>
        MB_CTR6_FAN_STAGE3_HEAT_CR
        MB_CTR6_XP_COOL_CR
        MB_CTR6_TN_COOL_CR
        MB_CTR6_Y_MIN_COOL_CR
        MB_CTR6_Y_MAX_COOL_CR
        MB_CTR6_FAN_STAGE1_COOL_CR
        MB_CTR6_FAN_STAGE2_COOL_CR
        ''' <summary>
        ''' Value 379 = 348 + 31, the last controller register. 6 × 32 = 192 registers from 188 end
        ''' here.
        ''' </summary>
        MB_CTR6_FAN_STAGE3_COOL_CR
        ' 380: Title characters 5 to 14 of external values 1 to 6 (firmware 6935 on)
        MB_EXT_VALUE1_TITLE5_CR
        ''' <summary>
        ''' Value 381. Each external value has 10 registers in this block, for title characters 5 to
        ''' 14, so character c of value n sits at 380 + 10 × (n − 1) + (c − 5).
        ''' </summary>
        MB_EXT_VALUE1_TITLE6_CR
        MB_EXT_VALUE1_TITLE7_CR
        MB_EXT_VALUE1_TITLE8_CR
        MB_EXT_VALUE1_TITLE9_CR
        MB_EXT_VALUE1_TITLE10_CR
        MB_EXT_VALUE1_TITLE11_CR
        MB_EXT_VALUE1_TITLE12_CR
        MB_EXT_VALUE1_TITLE13_CR
        ''' <summary>
        ''' Value 389, character 14 of external value 1.
        ''' </summary>
        MB_EXT_VALUE1_TITLE14_CR
        ''' <summary>
        ''' Value 390 = 380 + 10.
        ''' </summary>
        MB_EXT_VALUE2_TITLE5_CR
        MB_EXT_VALUE2_TITLE6_CR
        MB_EXT_VALUE2_TITLE7_CR
        MB_EXT_VALUE2_TITLE8_CR
        MB_EXT_VALUE2_TITLE9_CR
        MB_EXT_VALUE2_TITLE10_CR
        MB_EXT_VALUE2_TITLE11_CR
        MB_EXT_VALUE2_TITLE12_CR
        MB_EXT_VALUE2_TITLE13_CR
        MB_EXT_VALUE2_TITLE14_CR
        ''' <summary>
        ''' Value 400 = 380 + 20.
        ''' </summary>
        MB_EXT_VALUE3_TITLE5_CR
        MB_EXT_VALUE3_TITLE6_CR
        MB_EXT_VALUE3_TITLE7_CR
        MB_EXT_VALUE3_TITLE8_CR
        MB_EXT_VALUE3_TITLE9_CR
        MB_EXT_VALUE3_TITLE10_CR
        MB_EXT_VALUE3_TITLE11_CR
        MB_EXT_VALUE3_TITLE12_CR
        MB_EXT_VALUE3_TITLE13_CR
        MB_EXT_VALUE3_TITLE14_CR
        ''' <summary>
        ''' Value 410 = 380 + 30.
        ''' </summary>
        MB_EXT_VALUE4_TITLE5_CR
        MB_EXT_VALUE4_TITLE6_CR
        MB_EXT_VALUE4_TITLE7_CR
        MB_EXT_VALUE4_TITLE8_CR
        MB_EXT_VALUE4_TITLE9_CR
        MB_EXT_VALUE4_TITLE10_CR
        MB_EXT_VALUE4_TITLE11_CR
        MB_EXT_VALUE4_TITLE12_CR
        MB_EXT_VALUE4_TITLE13_CR
        MB_EXT_VALUE4_TITLE14_CR
        ''' <summary>
        ''' Value 420 = 380 + 40.
        ''' </summary>
        MB_EXT_VALUE5_TITLE5_CR
        MB_EXT_VALUE5_TITLE6_CR
        MB_EXT_VALUE5_TITLE7_CR
        MB_EXT_VALUE5_TITLE8_CR
        MB_EXT_VALUE5_TITLE9_CR
        MB_EXT_VALUE5_TITLE10_CR
        MB_EXT_VALUE5_TITLE11_CR
        MB_EXT_VALUE5_TITLE12_CR
        MB_EXT_VALUE5_TITLE13_CR
        MB_EXT_VALUE5_TITLE14_CR
        ''' <summary>
        ''' Value 430 = 380 + 50.
        ''' </summary>
        MB_EXT_VALUE6_TITLE5_CR
        MB_EXT_VALUE6_TITLE6_CR
        MB_EXT_VALUE6_TITLE7_CR
        MB_EXT_VALUE6_TITLE8_CR
        MB_EXT_VALUE6_TITLE9_CR
        MB_EXT_VALUE6_TITLE10_CR
        MB_EXT_VALUE6_TITLE11_CR
        MB_EXT_VALUE6_TITLE12_CR
        MB_EXT_VALUE6_TITLE13_CR
        ''' <summary>
        ''' Value 439, the last member and the highest address that either mapping method handles.
        ''' Any address above it falls through both Select Case blocks.
        ''' </summary>
        MB_EXT_VALUE6_TITLE14_CR
    End Enum

#End Region

    ''' <summary>
    ''' Called when a configuration register response has been received. rcvBuf(0) holds register
    ''' startAddress; addresses with no Case are skipped.
    ''' </summary>
    Public Sub AnalyzeConfiguration(ByVal startAddress As T_ADDRESS_CONFIGREG, ByVal numRegisters As Integer, ByRef rcvBuf As UShort())
        ' cnt runs over absolute register addresses, and cnt − startAddress is the matching
        ' position in rcvBuf. For startAddress 46 and numRegisters 11, cnt goes from 46 to 56 and
        ' reads rcvBuf(0) to rcvBuf(10), which is all of setpoint 2. With numRegisters 0 or less
        ' the body never runs and nothing changes. rcvBuf must hold at least numRegisters words,
        ' or the index throws IndexOutOfRangeException partway through, after the earlier words
        ' have already reached their controls. cnt is an Integer, so each Case constant below is
        ' compared by its numeric value.
        For cnt As Integer = startAddress To startAddress + numRegisters - 1
            ' Dispatch goes by the address value, not by position in the buffer, so a received
            ' block may start and end anywhere in the map. An address with no Case matches nothing
            ' and its word is dropped without any error: that covers 3 (MB_RESERVED_CR) and
            ' everything above 439. rcvBuf is passed ByRef but is only read here, never reassigned
            ' or written.
            Select Case cnt
                Case T_ADDRESS_CONFIGREG.MB_FIRMWARE_CR
                    ' Reached only when the block starts at 0, because cnt − startAddress is 0
                    ' here only for startAddress 0. Each Case hands one word to one control of one
                    ' panel through that panel's WriteValueToCtrl. That method alone decides how
                    ' the word becomes what the control shows.
                    Me.uctlCommon1.WriteValueToCtrl(Me.uctlCommon1.tbFirmware, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_DEVICE_TYPE_CR
                    ' Address 1. For a block read from 0 this is rcvBuf(1), written to
                    ' tbDeviceType on uctlCommon1.
                    Me.uctlCommon1.WriteValueToCtrl(Me.uctlCommon1.tbDeviceType, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_PARA_VERSION_CR
                    ' Address 2, rcvBuf(2) for a block from 0. No Case follows for address 3, so
                    ' in a block from 0 the loop steps over rcvBuf(3) and continues with
                    ' MB_IO_VERSION_CR at 4.
                    Me.uctlCommon1.WriteValueToCtrl(Me.uctlCommon1.tbParaVersionIn, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_IO_VERSION_CR
                    ' Address 4. A block starting at the first writable register puts this word in
                    ' rcvBuf(0). A block starting at 0 puts it in rcvBuf(4), because the skipped
                    ' reserved word still takes up its position.
                    Me.uctlCommon1.WriteValueToCtrl(Me.uctlCommon1.cbIoVersion, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_LOCATION_CR
                    ' Address 5, rcvBuf(1) for a block from 4.
                    Me.uctlCommon1.WriteValueToCtrl(Me.uctlCommon1.nudLocation, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_MIN_RESP_TIME_CR
                    Me.uctlCommon1.WriteValueToCtrl(Me.uctlCommon1.nudMinRespTime, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_DATE_DISPLAY_CR
                    ' Address 7, rcvBuf(3) for a block from 4. This word and the next two go to
                    ' cbDateDisplay, cbTimeDisplay and cbTimeMode in that order.
                    Me.uctlCommon1.WriteValueToCtrl(Me.uctlCommon1.cbDateDisplay, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_TIME_DISPLAY_CR
                    Me.uctlCommon1.WriteValueToCtrl(Me.uctlCommon1.cbTimeDisplay, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_TIME_MODE_CR
                    Me.uctlCommon1.WriteValueToCtrl(Me.uctlCommon1.cbTimeMode, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_DEV_ROTATE_CR
                    ' Address 10, rcvBuf(6) for a block from 4.
                    Me.uctlCommon1.WriteValueToCtrl(Me.uctlCommon1.cbDevRotation, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_BUTTON_VOLUME_CR
                    Me.uctlCommon1.WriteValueToCtrl(Me.uctlCommon1.nudButtonVolume, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_LOCK_EXT_CR
                    Me.uctlCommon1.WriteValueToCtrl(Me.uctlCommon1.nudLockExt, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_TEMP_OFFSET_CR
                    ' Address 13, rcvBuf(9) for a block from 4. It is followed directly by the
                    ' humidity offset at 14.
                    Me.uctlCommon1.WriteValueToCtrl(Me.uctlCommon1.nudTempOffset, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_HUMID_OFFSET_CR
                    Me.uctlCommon1.WriteValueToCtrl(Me.uctlCommon1.nudHumidOffset, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_PASS_CODE_CR
                    ' Address 15, rcvBuf(11) for a block from 4.
                    Me.uctlCommon1.WriteValueToCtrl(Me.uctlCommon1.nudPassCode, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_MODE_MENU_CR
                    Me.uctlCommon1.WriteValueToCtrl(Me.uctlCommon1.cbOperationModeMenu, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_MODE_RESET_CR
                    ' Address 17, the last Common word and rcvBuf(13) for a block from 4. From the
                    ' next address on, words go to uctlLCD1 instead of uctlCommon1.
                    Me.uctlCommon1.WriteValueToCtrl(Me.uctlCommon1.cbOperationModeReset, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_LCD_BG_COLOR_CR
                    ' Address 18, the first word handled by uctlLCD1. The LCD Cases cover 18 to 34
                    ' with no gap, so a block from 18 of length 17 fills every LCD control.
                    Me.uctlLCD1.WriteValueToCtrl(Me.uctlLCD1.cbBgColor, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_LCD_CONTRAST_CR
                    ' Address 19, rcvBuf(1) for a block from 18.
                    Me.uctlLCD1.WriteValueToCtrl(Me.uctlLCD1.nudContrast, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_LCD_BG_STANDARD_CR
                    Me.uctlLCD1.WriteValueToCtrl(Me.uctlLCD1.nudLcdBgStandard, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_LCD_BG_IDLE_CR
                    Me.uctlLCD1.WriteValueToCtrl(Me.uctlLCD1.nudLcdBgIdle, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_LCD_BG_STANDBY_CR
                    ' Address 22, the standby background. The three background words (20 to 22)
                    ' come before the three font background words (23 to 25), in the same
                    ' standard, idle, standby order.
                    Me.uctlLCD1.WriteValueToCtrl(Me.uctlLCD1.nudLcdBgStandby, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_LCD_FONT_BG_STANDARD_CR
                    Me.uctlLCD1.WriteValueToCtrl(Me.uctlLCD1.nudFontBgStandard, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_LCD_FONT_BG_IDLE_CR
                    Me.uctlLCD1.WriteValueToCtrl(Me.uctlLCD1.nudFontBgIdle, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_LCD_FONT_BG_STANDBY_CR
                    ' Address 25, rcvBuf(7) for a block from 18.
                    Me.uctlLCD1.WriteValueToCtrl(Me.uctlLCD1.nudFontBgStandby, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_LCD_NR_SUB_MENU_CR
                    Me.uctlLCD1.WriteValueToCtrl(Me.uctlLCD1.nudNrSubMenu, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_LCD_UPDATE_DISPLAY_CR
                    Me.uctlLCD1.WriteValueToCtrl(Me.uctlLCD1.nudUpdateDisplay, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_LCD_CLEAN_TIME_CR
                    ' Address 28, rcvBuf(10) for a block from 18. The timing words run from here
                    ' to 33.
                    Me.uctlLCD1.WriteValueToCtrl(Me.uctlLCD1.nudCleanTime, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_LCD_IDLE_TIME_CR
                    Me.uctlLCD1.WriteValueToCtrl(Me.uctlLCD1.nudIdleTime, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_LCD_STANDBY_TIME_CR
                    Me.uctlLCD1.WriteValueToCtrl(Me.uctlLCD1.nudStandbyTime, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_LCD_MENU_MODE_TIME_CR
                    ' Address 31, rcvBuf(13) for a block from 18.
                    Me.uctlLCD1.WriteValueToCtrl(Me.uctlLCD1.nudMenuModeTime, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_LCD_DIRECT_MODE_TIME_CR
                    Me.uctlLCD1.WriteValueToCtrl(Me.uctlLCD1.nudDirectModeTime, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_LCD_TIME_SUB_MENU_CR
                    Me.uctlLCD1.WriteValueToCtrl(Me.uctlLCD1.nudTimeSubMenu, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_LCD_STANDARD_SCREEN_CR
                    ' Address 34, the last LCD word and rcvBuf(16) for a block from 18. The next
                    ' address belongs to setpoint 1.
                    Me.uctlLCD1.WriteValueToCtrl(Me.uctlLCD1.cbStandardScreen, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP1_UPPER_RANGE_CR
                    ' Address 35. uctlSetpoint1 to uctlSetpoint6 use the same control names, so
                    ' only the 11-register range an address falls in decides which panel receives
                    ' it. Setpoint n starts at 35 + 11 × (n − 1).
                    Me.uctlSetpoint1.WriteValueToCtrl(Me.uctlSetpoint1.nudUpperRange, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP1_LOWER_RANGE_CR
                    ' Address 36, rcvBuf(1) for a block from 35.
                    Me.uctlSetpoint1.WriteValueToCtrl(Me.uctlSetpoint1.nudLowerRange, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP1_STEP_SIZE_CR
                    ' Address 37.
                    Me.uctlSetpoint1.WriteValueToCtrl(Me.uctlSetpoint1.nudStepSize, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP1_BASE_CR
                    ' Address 38, offset 3 of setpoint 1.
                    Me.uctlSetpoint1.WriteValueToCtrl(Me.uctlSetpoint1.nudBase, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP1_UNIT_CHAR1_CR
                    ' Address 39. The three unit characters arrive as three separate words at 39,
                    ' 40 and 41, one per control.
                    Me.uctlSetpoint1.WriteValueToCtrl(Me.uctlSetpoint1.tbUnitChar1, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP1_UNIT_CHAR2_CR
                    Me.uctlSetpoint1.WriteValueToCtrl(Me.uctlSetpoint1.tbUnitChar2, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP1_UNIT_CHAR3_CR
                    ' Address 41, the last unit character of setpoint 1.
                    Me.uctlSetpoint1.WriteValueToCtrl(Me.uctlSetpoint1.tbUnitChar3, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP1_TITLE1_CR
                    ' Address 42. Title characters 1 to 4 of setpoint 1 arrive as the words at 42
                    ' to 45. Setpoints have no second title block.
                    Me.uctlSetpoint1.WriteValueToCtrl(Me.uctlSetpoint1.tbSetpointTitle1, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP1_TITLE2_CR
                    Me.uctlSetpoint1.WriteValueToCtrl(Me.uctlSetpoint1.tbSetpointTitle2, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP1_TITLE3_CR
                    Me.uctlSetpoint1.WriteValueToCtrl(Me.uctlSetpoint1.tbSetpointTitle3, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP1_TITLE4_CR
                    ' Address 45, the last word that goes to uctlSetpoint1, and rcvBuf(10) for a
                    ' block from 35.
                    Me.uctlSetpoint1.WriteValueToCtrl(Me.uctlSetpoint1.tbSetpointTitle4, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP2_UPPER_RANGE_CR
                    ' Address 46 = 35 + 11. For a block from 35 this is rcvBuf(11), so a single
                    ' 22-word read from 35 fills both setpoint panels 1 and 2.
                    Me.uctlSetpoint2.WriteValueToCtrl(Me.uctlSetpoint2.nudUpperRange, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP2_LOWER_RANGE_CR
                    Me.uctlSetpoint2.WriteValueToCtrl(Me.uctlSetpoint2.nudLowerRange, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP2_STEP_SIZE_CR
                    Me.uctlSetpoint2.WriteValueToCtrl(Me.uctlSetpoint2.nudStepSize, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP2_BASE_CR
                    Me.uctlSetpoint2.WriteValueToCtrl(Me.uctlSetpoint2.nudBase, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP2_UNIT_CHAR1_CR
                    ' Address 50 = 46 + 4, the first unit character of setpoint 2.
                    Me.uctlSetpoint2.WriteValueToCtrl(Me.uctlSetpoint2.tbUnitChar1, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP2_UNIT_CHAR2_CR
                    Me.uctlSetpoint2.WriteValueToCtrl(Me.uctlSetpoint2.tbUnitChar2, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP2_UNIT_CHAR3_CR
                    Me.uctlSetpoint2.WriteValueToCtrl(Me.uctlSetpoint2.tbUnitChar3, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP2_TITLE1_CR
                    ' Address 53 = 46 + 7, the first title character of setpoint 2.
                    Me.uctlSetpoint2.WriteValueToCtrl(Me.uctlSetpoint2.tbSetpointTitle1, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP2_TITLE2_CR
                    Me.uctlSetpoint2.WriteValueToCtrl(Me.uctlSetpoint2.tbSetpointTitle2, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP2_TITLE3_CR
                    Me.uctlSetpoint2.WriteValueToCtrl(Me.uctlSetpoint2.tbSetpointTitle3, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP2_TITLE4_CR
                    ' Address 56, the last word for uctlSetpoint2.
                    Me.uctlSetpoint2.WriteValueToCtrl(Me.uctlSetpoint2.tbSetpointTitle4, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP3_UPPER_RANGE_CR
                    ' Address 57 = 35 + 22, the first word for uctlSetpoint3.
                    Me.uctlSetpoint3.WriteValueToCtrl(Me.uctlSetpoint3.nudUpperRange, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP3_LOWER_RANGE_CR
                    Me.uctlSetpoint3.WriteValueToCtrl(Me.uctlSetpoint3.nudLowerRange, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP3_STEP_SIZE_CR
                    Me.uctlSetpoint3.WriteValueToCtrl(Me.uctlSetpoint3.nudStepSize, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP3_BASE_CR
                    Me.uctlSetpoint3.WriteValueToCtrl(Me.uctlSetpoint3.nudBase, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP3_UNIT_CHAR1_CR
                    ' Address 61 = 57 + 4.
                    Me.uctlSetpoint3.WriteValueToCtrl(Me.uctlSetpoint3.tbUnitChar1, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP3_UNIT_CHAR2_CR
                    Me.uctlSetpoint3.WriteValueToCtrl(Me.uctlSetpoint3.tbUnitChar2, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP3_UNIT_CHAR3_CR
                    Me.uctlSetpoint3.WriteValueToCtrl(Me.uctlSetpoint3.tbUnitChar3, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP3_TITLE1_CR
                    Me.uctlSetpoint3.WriteValueToCtrl(Me.uctlSetpoint3.tbSetpointTitle1, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP3_TITLE2_CR
                    Me.uctlSetpoint3.WriteValueToCtrl(Me.uctlSetpoint3.tbSetpointTitle2, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP3_TITLE3_CR
                    Me.uctlSetpoint3.WriteValueToCtrl(Me.uctlSetpoint3.tbSetpointTitle3, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP3_TITLE4_CR
                    ' Address 67, the last word for uctlSetpoint3.
                    Me.uctlSetpoint3.WriteValueToCtrl(Me.uctlSetpoint3.tbSetpointTitle4, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP4_UPPER_RANGE_CR
                    ' Address 68 = 35 + 33, the first word for uctlSetpoint4.
                    Me.uctlSetpoint4.WriteValueToCtrl(Me.uctlSetpoint4.nudUpperRange, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP4_LOWER_RANGE_CR
                    Me.uctlSetpoint4.WriteValueToCtrl(Me.uctlSetpoint4.nudLowerRange, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP4_STEP_SIZE_CR
                    Me.uctlSetpoint4.WriteValueToCtrl(Me.uctlSetpoint4.nudStepSize, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP4_BASE_CR
                    Me.uctlSetpoint4.WriteValueToCtrl(Me.uctlSetpoint4.nudBase, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP4_UNIT_CHAR1_CR
                    ' Address 72 = 68 + 4.
                    Me.uctlSetpoint4.WriteValueToCtrl(Me.uctlSetpoint4.tbUnitChar1, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP4_UNIT_CHAR2_CR
                    Me.uctlSetpoint4.WriteValueToCtrl(Me.uctlSetpoint4.tbUnitChar2, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP4_UNIT_CHAR3_CR
                    Me.uctlSetpoint4.WriteValueToCtrl(Me.uctlSetpoint4.tbUnitChar3, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP4_TITLE1_CR
                    Me.uctlSetpoint4.WriteValueToCtrl(Me.uctlSetpoint4.tbSetpointTitle1, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP4_TITLE2_CR
                    Me.uctlSetpoint4.WriteValueToCtrl(Me.uctlSetpoint4.tbSetpointTitle2, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP4_TITLE3_CR
                    Me.uctlSetpoint4.WriteValueToCtrl(Me.uctlSetpoint4.tbSetpointTitle3, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP4_TITLE4_CR
                    ' Address 78, the last word for uctlSetpoint4.
                    Me.uctlSetpoint4.WriteValueToCtrl(Me.uctlSetpoint4.tbSetpointTitle4, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP5_UPPER_RANGE_CR
                    ' Address 79 = 35 + 44, the first word for uctlSetpoint5.
                    Me.uctlSetpoint5.WriteValueToCtrl(Me.uctlSetpoint5.nudUpperRange, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP5_LOWER_RANGE_CR
                    Me.uctlSetpoint5.WriteValueToCtrl(Me.uctlSetpoint5.nudLowerRange, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP5_STEP_SIZE_CR
                    Me.uctlSetpoint5.WriteValueToCtrl(Me.uctlSetpoint5.nudStepSize, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP5_BASE_CR
                    Me.uctlSetpoint5.WriteValueToCtrl(Me.uctlSetpoint5.nudBase, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP5_UNIT_CHAR1_CR
                    ' Address 83 = 79 + 4.
                    Me.uctlSetpoint5.WriteValueToCtrl(Me.uctlSetpoint5.tbUnitChar1, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP5_UNIT_CHAR2_CR
                    Me.uctlSetpoint5.WriteValueToCtrl(Me.uctlSetpoint5.tbUnitChar2, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP5_UNIT_CHAR3_CR
                    Me.uctlSetpoint5.WriteValueToCtrl(Me.uctlSetpoint5.tbUnitChar3, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP5_TITLE1_CR
                    Me.uctlSetpoint5.WriteValueToCtrl(Me.uctlSetpoint5.tbSetpointTitle1, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP5_TITLE2_CR
                    Me.uctlSetpoint5.WriteValueToCtrl(Me.uctlSetpoint5.tbSetpointTitle2, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP5_TITLE3_CR
                    Me.uctlSetpoint5.WriteValueToCtrl(Me.uctlSetpoint5.tbSetpointTitle3, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP5_TITLE4_CR
                    ' Address 89, the last word for uctlSetpoint5.
                    Me.uctlSetpoint5.WriteValueToCtrl(Me.uctlSetpoint5.tbSetpointTitle4, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP6_UPPER_RANGE_CR
                    ' Address 90 = 35 + 55, the first word for uctlSetpoint6.
                    Me.uctlSetpoint6.WriteValueToCtrl(Me.uctlSetpoint6.nudUpperRange, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP6_LOWER_RANGE_CR
                    Me.uctlSetpoint6.WriteValueToCtrl(Me.uctlSetpoint6.nudLowerRange, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP6_STEP_SIZE_CR
                    Me.uctlSetpoint6.WriteValueToCtrl(Me.uctlSetpoint6.nudStepSize, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP6_BASE_CR
                    Me.uctlSetpoint6.WriteValueToCtrl(Me.uctlSetpoint6.nudBase, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP6_UNIT_CHAR1_CR
                    ' Address 94 = 90 + 4.
                    Me.uctlSetpoint6.WriteValueToCtrl(Me.uctlSetpoint6.tbUnitChar1, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP6_UNIT_CHAR2_CR
                    Me.uctlSetpoint6.WriteValueToCtrl(Me.uctlSetpoint6.tbUnitChar2, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP6_UNIT_CHAR3_CR
                    Me.uctlSetpoint6.WriteValueToCtrl(Me.uctlSetpoint6.tbUnitChar3, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP6_TITLE1_CR
                    Me.uctlSetpoint6.WriteValueToCtrl(Me.uctlSetpoint6.tbSetpointTitle1, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP6_TITLE2_CR
                    Me.uctlSetpoint6.WriteValueToCtrl(Me.uctlSetpoint6.tbSetpointTitle2, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP6_TITLE3_CR
                    Me.uctlSetpoint6.WriteValueToCtrl(Me.uctlSetpoint6.tbSetpointTitle3, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_SETP6_TITLE4_CR
                    ' Address 100, the last setpoint word. A block from 35 of length 66 ends
                    ' exactly here.
                    Me.uctlSetpoint6.WriteValueToCtrl(Me.uctlSetpoint6.tbSetpointTitle4, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE1_UNIT_CHAR1_CR
                    ' Address 101. This range gives panels uctlExtValue1 to uctlExtValue6 their
                    ' unit characters and title characters 1 to 4. Title characters 5 to 14 of the
                    ' same panels come from the Cases for 380 to 439 near the end of this Select
                    ' Case.
                    Me.uctlExtValue1.WriteValueToCtrl(Me.uctlExtValue1.tbUnitChar1, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE1_UNIT_CHAR2_CR
                    Me.uctlExtValue1.WriteValueToCtrl(Me.uctlExtValue1.tbUnitChar2, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE1_UNIT_CHAR3_CR
                    Me.uctlExtValue1.WriteValueToCtrl(Me.uctlExtValue1.tbUnitChar3, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE1_TITLE1_CR
                    ' Address 104 = 101 + 3, title character 1 of external value 1.
                    Me.uctlExtValue1.WriteValueToCtrl(Me.uctlExtValue1.tbExtValueTitle1, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE1_TITLE2_CR
                    Me.uctlExtValue1.WriteValueToCtrl(Me.uctlExtValue1.tbExtValueTitle2, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE1_TITLE3_CR
                    Me.uctlExtValue1.WriteValueToCtrl(Me.uctlExtValue1.tbExtValueTitle3, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE1_TITLE4_CR
                    ' Address 107, the last word of external value 1 in this range. Its next title
                    ' character arrives only at address 380.
                    Me.uctlExtValue1.WriteValueToCtrl(Me.uctlExtValue1.tbExtValueTitle4, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE2_UNIT_CHAR1_CR
                    ' Address 108 = 101 + 7, the first word for uctlExtValue2.
                    Me.uctlExtValue2.WriteValueToCtrl(Me.uctlExtValue2.tbUnitChar1, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE2_UNIT_CHAR2_CR
                    Me.uctlExtValue2.WriteValueToCtrl(Me.uctlExtValue2.tbUnitChar2, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE2_UNIT_CHAR3_CR
                    Me.uctlExtValue2.WriteValueToCtrl(Me.uctlExtValue2.tbUnitChar3, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE2_TITLE1_CR
                    Me.uctlExtValue2.WriteValueToCtrl(Me.uctlExtValue2.tbExtValueTitle1, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE2_TITLE2_CR
                    Me.uctlExtValue2.WriteValueToCtrl(Me.uctlExtValue2.tbExtValueTitle2, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE2_TITLE3_CR
                    Me.uctlExtValue2.WriteValueToCtrl(Me.uctlExtValue2.tbExtValueTitle3, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE2_TITLE4_CR
                    ' Address 114, the last word for uctlExtValue2 in this range.
                    Me.uctlExtValue2.WriteValueToCtrl(Me.uctlExtValue2.tbExtValueTitle4, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE3_UNIT_CHAR1_CR
                    ' Address 115 = 101 + 14.
                    Me.uctlExtValue3.WriteValueToCtrl(Me.uctlExtValue3.tbUnitChar1, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE3_UNIT_CHAR2_CR
                    Me.uctlExtValue3.WriteValueToCtrl(Me.uctlExtValue3.tbUnitChar2, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE3_UNIT_CHAR3_CR
                    Me.uctlExtValue3.WriteValueToCtrl(Me.uctlExtValue3.tbUnitChar3, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE3_TITLE1_CR
                    Me.uctlExtValue3.WriteValueToCtrl(Me.uctlExtValue3.tbExtValueTitle1, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE3_TITLE2_CR
                    Me.uctlExtValue3.WriteValueToCtrl(Me.uctlExtValue3.tbExtValueTitle2, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE3_TITLE3_CR
                    Me.uctlExtValue3.WriteValueToCtrl(Me.uctlExtValue3.tbExtValueTitle3, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE3_TITLE4_CR
                    ' Address 121.
                    Me.uctlExtValue3.WriteValueToCtrl(Me.uctlExtValue3.tbExtValueTitle4, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE4_UNIT_CHAR1_CR
                    ' Address 122 = 101 + 21.
                    Me.uctlExtValue4.WriteValueToCtrl(Me.uctlExtValue4.tbUnitChar1, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE4_UNIT_CHAR2_CR
                    Me.uctlExtValue4.WriteValueToCtrl(Me.uctlExtValue4.tbUnitChar2, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE4_UNIT_CHAR3_CR
                    Me.uctlExtValue4.WriteValueToCtrl(Me.uctlExtValue4.tbUnitChar3, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE4_TITLE1_CR
                    Me.uctlExtValue4.WriteValueToCtrl(Me.uctlExtValue4.tbExtValueTitle1, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE4_TITLE2_CR
                    Me.uctlExtValue4.WriteValueToCtrl(Me.uctlExtValue4.tbExtValueTitle2, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE4_TITLE3_CR
                    Me.uctlExtValue4.WriteValueToCtrl(Me.uctlExtValue4.tbExtValueTitle3, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE4_TITLE4_CR
                    ' Address 128.
                    Me.uctlExtValue4.WriteValueToCtrl(Me.uctlExtValue4.tbExtValueTitle4, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE5_UNIT_CHAR1_CR
                    ' Address 129 = 101 + 28.
                    Me.uctlExtValue5.WriteValueToCtrl(Me.uctlExtValue5.tbUnitChar1, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE5_UNIT_CHAR2_CR
                    Me.uctlExtValue5.WriteValueToCtrl(Me.uctlExtValue5.tbUnitChar2, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE5_UNIT_CHAR3_CR
                    Me.uctlExtValue5.WriteValueToCtrl(Me.uctlExtValue5.tbUnitChar3, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE5_TITLE1_CR
                    Me.uctlExtValue5.WriteValueToCtrl(Me.uctlExtValue5.tbExtValueTitle1, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE5_TITLE2_CR
                    Me.uctlExtValue5.WriteValueToCtrl(Me.uctlExtValue5.tbExtValueTitle2, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE5_TITLE3_CR
                    Me.uctlExtValue5.WriteValueToCtrl(Me.uctlExtValue5.tbExtValueTitle3, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE5_TITLE4_CR
                    ' Address 135.
                    Me.uctlExtValue5.WriteValueToCtrl(Me.uctlExtValue5.tbExtValueTitle4, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE6_UNIT_CHAR1_CR
                    ' Address 136 = 101 + 35.
                    Me.uctlExtValue6.WriteValueToCtrl(Me.uctlExtValue6.tbUnitChar1, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE6_UNIT_CHAR2_CR
                    Me.uctlExtValue6.WriteValueToCtrl(Me.uctlExtValue6.tbUnitChar2, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE6_UNIT_CHAR3_CR
                    Me.uctlExtValue6.WriteValueToCtrl(Me.uctlExtValue6.tbUnitChar3, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE6_TITLE1_CR
                    Me.uctlExtValue6.WriteValueToCtrl(Me.uctlExtValue6.tbExtValueTitle1, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE6_TITLE2_CR
                    Me.uctlExtValue6.WriteValueToCtrl(Me.uctlExtValue6.tbExtValueTitle2, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE6_TITLE3_CR
                    Me.uctlExtValue6.WriteValueToCtrl(Me.uctlExtValue6.tbExtValueTitle3, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE6_TITLE4_CR
                    ' Address 142, the last word of the first external value range. A block from
                    ' 101 of length 42 ends here.
                    Me.uctlExtValue6.WriteValueToCtrl(Me.uctlExtValue6.tbExtValueTitle4, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_OCCUPANCY_LOWERING_VALUE_CR
                    ' Address 143, the first of the four occupancy words handled by
                    ' uctlOccupancy1.
                    Me.uctlOccupancy1.WriteValueToCtrl(Me.uctlOccupancy1.nudOccupLoweringValue, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_OCCUPANCY_RESET_CR
                    ' Address 144.
                    Me.uctlOccupancy1.WriteValueToCtrl(Me.uctlOccupancy1.cbOccupReset, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_OCCUPANCY_USE_SETP_OFFS_CR
                    ' Address 145.
                    Me.uctlOccupancy1.WriteValueToCtrl(Me.uctlOccupancy1.cbUseSetpOffsAtUnoccupiedMode, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_OCCUPANCY_BYPASS_CR
                    ' Address 146, the last occupancy word.
                    Me.uctlOccupancy1.WriteValueToCtrl(Me.uctlOccupancy1.nudOccupBypass, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_FAN_COIL_LOWEST_STAGE_CR
                    ' Address 147, the first of the three fan coil words for uctlFanCoil1.
                    Me.uctlFanCoil1.WriteValueToCtrl(Me.uctlFanCoil1.cbLowestFanStage, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_FAN_COIL_STAGES_CR
                    ' Address 148. cbFanStages here belongs to the fan coil panel. It is a
                    ' different control from each controller's cbFanStagesCtr.
                    Me.uctlFanCoil1.WriteValueToCtrl(Me.uctlFanCoil1.cbFanStages, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_FAN_COIL_STAGE_RESET_CR
                    ' Address 149, the last fan coil word.
                    Me.uctlFanCoil1.WriteValueToCtrl(Me.uctlFanCoil1.cbStageReset, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CLIP_CR
                    ' Address 150. The clip word and all 29 button words go to uctlButtons1.
                    Me.uctlButtons1.WriteValueToCtrl(Me.uctlButtons1.cbClip, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_BUTTON1_CR
                    ' Address 151.
                    Me.uctlButtons1.WriteValueToCtrl(Me.uctlButtons1.cbButton1, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_BUTTON4_CR
                    ' Address 152. Button 4 follows button 1 directly, because buttons 2 and 3
                    ' have no register and no Case.
                    Me.uctlButtons1.WriteValueToCtrl(Me.uctlButtons1.cbButton4, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_BUTTON5_CR
                    ' Address 153 = 148 + 5. From button 4 on, button k sits at 148 + k.
                    Me.uctlButtons1.WriteValueToCtrl(Me.uctlButtons1.cbButton5, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_BUTTON6_CR
                    Me.uctlButtons1.WriteValueToCtrl(Me.uctlButtons1.cbButton6, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_BUTTON7_CR
                    Me.uctlButtons1.WriteValueToCtrl(Me.uctlButtons1.cbButton7, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_BUTTON8_CR
                    Me.uctlButtons1.WriteValueToCtrl(Me.uctlButtons1.cbButton8, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_BUTTON9_CR
                    Me.uctlButtons1.WriteValueToCtrl(Me.uctlButtons1.cbButton9, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_BUTTON10_CR
                    ' Address 158 = 148 + 10.
                    Me.uctlButtons1.WriteValueToCtrl(Me.uctlButtons1.cbButton10, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_BUTTON11_CR
                    Me.uctlButtons1.WriteValueToCtrl(Me.uctlButtons1.cbButton11, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_BUTTON12_CR
                    Me.uctlButtons1.WriteValueToCtrl(Me.uctlButtons1.cbButton12, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_BUTTON13_CR
                    Me.uctlButtons1.WriteValueToCtrl(Me.uctlButtons1.cbButton13, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_BUTTON14_CR
                    Me.uctlButtons1.WriteValueToCtrl(Me.uctlButtons1.cbButton14, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_BUTTON15_CR
                    ' Address 163 = 148 + 15.
                    Me.uctlButtons1.WriteValueToCtrl(Me.uctlButtons1.cbButton15, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_BUTTON16_CR
                    Me.uctlButtons1.WriteValueToCtrl(Me.uctlButtons1.cbButton16, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_BUTTON17_CR
                    Me.uctlButtons1.WriteValueToCtrl(Me.uctlButtons1.cbButton17, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_BUTTON18_CR
                    Me.uctlButtons1.WriteValueToCtrl(Me.uctlButtons1.cbButton18, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_BUTTON19_CR
                    Me.uctlButtons1.WriteValueToCtrl(Me.uctlButtons1.cbButton19, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_BUTTON20_CR
                    ' Address 168 = 148 + 20.
                    Me.uctlButtons1.WriteValueToCtrl(Me.uctlButtons1.cbButton20, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_BUTTON21_CR
                    Me.uctlButtons1.WriteValueToCtrl(Me.uctlButtons1.cbButton21, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_BUTTON22_CR
                    Me.uctlButtons1.WriteValueToCtrl(Me.uctlButtons1.cbButton22, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_BUTTON23_CR
                    Me.uctlButtons1.WriteValueToCtrl(Me.uctlButtons1.cbButton23, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_BUTTON24_CR
                    Me.uctlButtons1.WriteValueToCtrl(Me.uctlButtons1.cbButton24, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_BUTTON25_CR
                    ' Address 173 = 148 + 25.
                    Me.uctlButtons1.WriteValueToCtrl(Me.uctlButtons1.cbButton25, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_BUTTON26_CR
                    Me.uctlButtons1.WriteValueToCtrl(Me.uctlButtons1.cbButton26, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_BUTTON27_CR
                    Me.uctlButtons1.WriteValueToCtrl(Me.uctlButtons1.cbButton27, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_BUTTON28_CR
                    Me.uctlButtons1.WriteValueToCtrl(Me.uctlButtons1.cbButton28, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_BUTTON29_CR
                    Me.uctlButtons1.WriteValueToCtrl(Me.uctlButtons1.cbButton29, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_BUTTON30_CR
                    Me.uctlButtons1.WriteValueToCtrl(Me.uctlButtons1.cbButton30, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_BUTTON31_CR
                    ' Address 179 = 148 + 31, the last button word. A block from 150 of length 30
                    ' covers the whole button panel.
                    Me.uctlButtons1.WriteValueToCtrl(Me.uctlButtons1.cbButton31, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_INPUT1_MODE_CR
                    ' Address 180. The four input modes take 180 to 183.
                    Me.uctlInputs1.WriteValueToCtrl(Me.uctlInputs1.cbInputMode1, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_INPUT2_MODE_CR
                    ' Address 181.
                    Me.uctlInputs1.WriteValueToCtrl(Me.uctlInputs1.cbInputMode2, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_INPUT3_MODE_CR
                    Me.uctlInputs1.WriteValueToCtrl(Me.uctlInputs1.cbInputMode3, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_INPUT4_MODE_CR
                    ' Address 183, the mode of input 4.
                    Me.uctlInputs1.WriteValueToCtrl(Me.uctlInputs1.cbInputMode4, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_INPUT1_FUNCTION_CR
                    ' Address 184. Input functions take 184 to 187, each four above the mode of
                    ' the same input.
                    Me.uctlInputs1.WriteValueToCtrl(Me.uctlInputs1.cbInputFunction1, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_INPUT2_FUNCTION_CR
                    Me.uctlInputs1.WriteValueToCtrl(Me.uctlInputs1.cbInputFunction2, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_INPUT3_FUNCTION_CR
                    Me.uctlInputs1.WriteValueToCtrl(Me.uctlInputs1.cbInputFunction3, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_INPUT4_FUNCTION_CR
                    ' Address 187, the last input word.
                    Me.uctlInputs1.WriteValueToCtrl(Me.uctlInputs1.cbInputFunction4, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_BASE_SETPOINT_RESET_CR
                    ' Address 188. uctlController1 to uctlController6 use the same control names,
                    ' so only the 32-register range picks the panel. Controller n starts at 188 +
                    ' 32 × (n − 1).
                    Me.uctlController1.WriteValueToCtrl(Me.uctlController1.nudBaseSetpointReset, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_LOWERING_STANDBY_CR
                    Me.uctlController1.WriteValueToCtrl(Me.uctlController1.nudLoweringStandby, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_LOWERING_UNOCCUP_CR
                    Me.uctlController1.WriteValueToCtrl(Me.uctlController1.nudLoweringUnoccup, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_DEAD_BAND_CR
                    ' Address 191, offset 3 of controller 1.
                    Me.uctlController1.WriteValueToCtrl(Me.uctlController1.nudDeadBand, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_ANTI_FREEZE_CR
                    Me.uctlController1.WriteValueToCtrl(Me.uctlController1.nudAntiFreeze, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_CONTROLLER_MODE_CR
                    ' Address 193, offset 5.
                    Me.uctlController1.WriteValueToCtrl(Me.uctlController1.cbControllerMode, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_OCCUP_SELECTION_CR
                    Me.uctlController1.WriteValueToCtrl(Me.uctlController1.cbOccupSelection, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_VALUE_SELECTION_CR
                    Me.uctlController1.WriteValueToCtrl(Me.uctlController1.cbValueSelection, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_SETPOINT_SELECTION_CR
                    Me.uctlController1.WriteValueToCtrl(Me.uctlController1.cbSetpointSelection, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_HOLD_OFF_SELECTION_CR
                    Me.uctlController1.WriteValueToCtrl(Me.uctlController1.cbHoldOffSelection, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_PWM_CYCLE_CR
                    ' Address 198, offset 10.
                    Me.uctlController1.WriteValueToCtrl(Me.uctlController1.nudPWMCycle, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_LOWERING_DELAY_CR
                    Me.uctlController1.WriteValueToCtrl(Me.uctlController1.nudLoweringDelay, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_MIN_ON_TIME_CR
                    Me.uctlController1.WriteValueToCtrl(Me.uctlController1.nudMinOnTime, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_MIN_MAX_MODE_CR
                    Me.uctlController1.WriteValueToCtrl(Me.uctlController1.cbMinMaxMode, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_SYMBOL_HEAT_COOL_CR
                    Me.uctlController1.WriteValueToCtrl(Me.uctlController1.cbSymbolHeatCool, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_SHOW_DEWPOINT_CR
                    Me.uctlController1.WriteValueToCtrl(Me.uctlController1.cbShowDewpoint, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_FAN_STAGES_CR
                    ' Address 204, offset 16, the controller's own fan stage control. It is
                    ' separate from uctlFanCoil1.cbFanStages at 148.
                    Me.uctlController1.WriteValueToCtrl(Me.uctlController1.cbFanStagesCtr, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_FAN_IS_MAIN_CR
                    Me.uctlController1.WriteValueToCtrl(Me.uctlController1.cbFanIsMain, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_XP_HEAT_CR
                    ' Address 206, offset 18, the start of the heating group for controller 1.
                    Me.uctlController1.WriteValueToCtrl(Me.uctlController1.nudXpHeat, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_TN_HEAT_CR
                    Me.uctlController1.WriteValueToCtrl(Me.uctlController1.nudTnHeat, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_Y_MIN_HEAT_CR
                    Me.uctlController1.WriteValueToCtrl(Me.uctlController1.nudYMinHeat, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_Y_MAX_HEAT_CR
                    Me.uctlController1.WriteValueToCtrl(Me.uctlController1.nudYMaxHeat, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_FAN_STAGE1_HEAT_CR
                    ' Address 210, fan stage 1 of heating. Stages 2 and 3 follow at 211 and 212.
                    Me.uctlController1.WriteValueToCtrl(Me.uctlController1.nudFanStage1Heat, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_FAN_STAGE2_HEAT_CR
                    Me.uctlController1.WriteValueToCtrl(Me.uctlController1.nudFanStage2Heat, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_FAN_STAGE3_HEAT_CR
                    ' Address 212, the last heating word of controller 1.
                    Me.uctlController1.WriteValueToCtrl(Me.uctlController1.nudFanStage3Heat, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_XP_COOL_CR
                    ' Address 213, the start of the cooling group, seven above the heating group,
                    ' with the same seven fields in the same order.
                    Me.uctlController1.WriteValueToCtrl(Me.uctlController1.nudXpCool, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_TN_COOL_CR
                    Me.uctlController1.WriteValueToCtrl(Me.uctlController1.nudTnCool, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_Y_MIN_COOL_CR
                    Me.uctlController1.WriteValueToCtrl(Me.uctlController1.nudYMinCool, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_Y_MAX_COOL_CR
                    Me.uctlController1.WriteValueToCtrl(Me.uctlController1.nudYMaxCool, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_FAN_STAGE1_COOL_CR
                    Me.uctlController1.WriteValueToCtrl(Me.uctlController1.nudFanStage1Cool, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_FAN_STAGE2_COOL_CR
                    Me.uctlController1.WriteValueToCtrl(Me.uctlController1.nudFanStage2Cool, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_FAN_STAGE3_COOL_CR
                    ' Address 219 = 188 + 31, the last word for uctlController1.
                    Me.uctlController1.WriteValueToCtrl(Me.uctlController1.nudFanStage3Cool, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_BASE_SETPOINT_RESET_CR
                    ' Address 220 = 188 + 32, the first word for uctlController2.
                    Me.uctlController2.WriteValueToCtrl(Me.uctlController2.nudBaseSetpointReset, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_LOWERING_STANDBY_CR
                    Me.uctlController2.WriteValueToCtrl(Me.uctlController2.nudLoweringStandby, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_LOWERING_UNOCCUP_CR
                    Me.uctlController2.WriteValueToCtrl(Me.uctlController2.nudLoweringUnoccup, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_DEAD_BAND_CR
                    Me.uctlController2.WriteValueToCtrl(Me.uctlController2.nudDeadBand, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_ANTI_FREEZE_CR
                    Me.uctlController2.WriteValueToCtrl(Me.uctlController2.nudAntiFreeze, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_CONTROLLER_MODE_CR
                    Me.uctlController2.WriteValueToCtrl(Me.uctlController2.cbControllerMode, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_OCCUP_SELECTION_CR
                    Me.uctlController2.WriteValueToCtrl(Me.uctlController2.cbOccupSelection, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_VALUE_SELECTION_CR
                    Me.uctlController2.WriteValueToCtrl(Me.uctlController2.cbValueSelection, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_SETPOINT_SELECTION_CR
                    Me.uctlController2.WriteValueToCtrl(Me.uctlController2.cbSetpointSelection, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_HOLD_OFF_SELECTION_CR
                    Me.uctlController2.WriteValueToCtrl(Me.uctlController2.cbHoldOffSelection, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_PWM_CYCLE_CR
                    ' Address 230 = 220 + 10.
                    Me.uctlController2.WriteValueToCtrl(Me.uctlController2.nudPWMCycle, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_LOWERING_DELAY_CR
                    Me.uctlController2.WriteValueToCtrl(Me.uctlController2.nudLoweringDelay, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_MIN_ON_TIME_CR
                    Me.uctlController2.WriteValueToCtrl(Me.uctlController2.nudMinOnTime, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_MIN_MAX_MODE_CR
                    Me.uctlController2.WriteValueToCtrl(Me.uctlController2.cbMinMaxMode, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_SYMBOL_HEAT_COOL_CR
                    Me.uctlController2.WriteValueToCtrl(Me.uctlController2.cbSymbolHeatCool, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_SHOW_DEWPOINT_CR
                    Me.uctlController2.WriteValueToCtrl(Me.uctlController2.cbShowDewpoint, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_FAN_STAGES_CR
                    ' Address 236 = 220 + 16.
                    Me.uctlController2.WriteValueToCtrl(Me.uctlController2.cbFanStagesCtr, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_FAN_IS_MAIN_CR
                    Me.uctlController2.WriteValueToCtrl(Me.uctlController2.cbFanIsMain, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_XP_HEAT_CR
                    ' Address 238 = 220 + 18, the start of heating for controller 2.
                    Me.uctlController2.WriteValueToCtrl(Me.uctlController2.nudXpHeat, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_TN_HEAT_CR
                    Me.uctlController2.WriteValueToCtrl(Me.uctlController2.nudTnHeat, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_Y_MIN_HEAT_CR
                    Me.uctlController2.WriteValueToCtrl(Me.uctlController2.nudYMinHeat, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_Y_MAX_HEAT_CR
                    Me.uctlController2.WriteValueToCtrl(Me.uctlController2.nudYMaxHeat, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_FAN_STAGE1_HEAT_CR
                    Me.uctlController2.WriteValueToCtrl(Me.uctlController2.nudFanStage1Heat, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_FAN_STAGE2_HEAT_CR
                    Me.uctlController2.WriteValueToCtrl(Me.uctlController2.nudFanStage2Heat, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_FAN_STAGE3_HEAT_CR
                    Me.uctlController2.WriteValueToCtrl(Me.uctlController2.nudFanStage3Heat, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_XP_COOL_CR
                    ' Address 245 = 220 + 25, the start of cooling for controller 2.
                    Me.uctlController2.WriteValueToCtrl(Me.uctlController2.nudXpCool, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_TN_COOL_CR
                    Me.uctlController2.WriteValueToCtrl(Me.uctlController2.nudTnCool, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_Y_MIN_COOL_CR
                    Me.uctlController2.WriteValueToCtrl(Me.uctlController2.nudYMinCool, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_Y_MAX_COOL_CR
                    Me.uctlController2.WriteValueToCtrl(Me.uctlController2.nudYMaxCool, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_FAN_STAGE1_COOL_CR
                    Me.uctlController2.WriteValueToCtrl(Me.uctlController2.nudFanStage1Cool, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_FAN_STAGE2_COOL_CR
                    Me.uctlController2.WriteValueToCtrl(Me.uctlController2.nudFanStage2Cool, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_FAN_STAGE3_COOL_CR
                    ' Address 251, the last word for uctlController2.
                    Me.uctlController2.WriteValueToCtrl(Me.uctlController2.nudFanStage3Cool, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_BASE_SETPOINT_RESET_CR
                    ' Address 252 = 188 + 64, the first word for uctlController3.
                    Me.uctlController3.WriteValueToCtrl(Me.uctlController3.nudBaseSetpointReset, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_LOWERING_STANDBY_CR
                    Me.uctlController3.WriteValueToCtrl(Me.uctlController3.nudLoweringStandby, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_LOWERING_UNOCCUP_CR
                    Me.uctlController3.WriteValueToCtrl(Me.uctlController3.nudLoweringUnoccup, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_DEAD_BAND_CR
                    Me.uctlController3.WriteValueToCtrl(Me.uctlController3.nudDeadBand, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_ANTI_FREEZE_CR
                    Me.uctlController3.WriteValueToCtrl(Me.uctlController3.nudAntiFreeze, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_CONTROLLER_MODE_CR
                    Me.uctlController3.WriteValueToCtrl(Me.uctlController3.cbControllerMode, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_OCCUP_SELECTION_CR
                    Me.uctlController3.WriteValueToCtrl(Me.uctlController3.cbOccupSelection, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_VALUE_SELECTION_CR
                    Me.uctlController3.WriteValueToCtrl(Me.uctlController3.cbValueSelection, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_SETPOINT_SELECTION_CR
                    Me.uctlController3.WriteValueToCtrl(Me.uctlController3.cbSetpointSelection, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_HOLD_OFF_SELECTION_CR
                    Me.uctlController3.WriteValueToCtrl(Me.uctlController3.cbHoldOffSelection, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_PWM_CYCLE_CR
                    ' Address 262 = 252 + 10.
                    Me.uctlController3.WriteValueToCtrl(Me.uctlController3.nudPWMCycle, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_LOWERING_DELAY_CR
                    Me.uctlController3.WriteValueToCtrl(Me.uctlController3.nudLoweringDelay, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_MIN_ON_TIME_CR
                    Me.uctlController3.WriteValueToCtrl(Me.uctlController3.nudMinOnTime, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_MIN_MAX_MODE_CR
                    Me.uctlController3.WriteValueToCtrl(Me.uctlController3.cbMinMaxMode, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_SYMBOL_HEAT_COOL_CR
                    Me.uctlController3.WriteValueToCtrl(Me.uctlController3.cbSymbolHeatCool, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_SHOW_DEWPOINT_CR
                    Me.uctlController3.WriteValueToCtrl(Me.uctlController3.cbShowDewpoint, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_FAN_STAGES_CR
                    ' Address 268 = 252 + 16.
                    Me.uctlController3.WriteValueToCtrl(Me.uctlController3.cbFanStagesCtr, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_FAN_IS_MAIN_CR
                    Me.uctlController3.WriteValueToCtrl(Me.uctlController3.cbFanIsMain, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_XP_HEAT_CR
                    ' Address 270 = 252 + 18, the start of heating for controller 3.
                    Me.uctlController3.WriteValueToCtrl(Me.uctlController3.nudXpHeat, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_TN_HEAT_CR
                    Me.uctlController3.WriteValueToCtrl(Me.uctlController3.nudTnHeat, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_Y_MIN_HEAT_CR
                    Me.uctlController3.WriteValueToCtrl(Me.uctlController3.nudYMinHeat, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_Y_MAX_HEAT_CR
                    Me.uctlController3.WriteValueToCtrl(Me.uctlController3.nudYMaxHeat, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_FAN_STAGE1_HEAT_CR
                    Me.uctlController3.WriteValueToCtrl(Me.uctlController3.nudFanStage1Heat, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_FAN_STAGE2_HEAT_CR
                    Me.uctlController3.WriteValueToCtrl(Me.uctlController3.nudFanStage2Heat, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_FAN_STAGE3_HEAT_CR
                    Me.uctlController3.WriteValueToCtrl(Me.uctlController3.nudFanStage3Heat, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_XP_COOL_CR
                    ' Address 277 = 252 + 25, the start of cooling for controller 3.
                    Me.uctlController3.WriteValueToCtrl(Me.uctlController3.nudXpCool, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_TN_COOL_CR
                    Me.uctlController3.WriteValueToCtrl(Me.uctlController3.nudTnCool, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_Y_MIN_COOL_CR
                    Me.uctlController3.WriteValueToCtrl(Me.uctlController3.nudYMinCool, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_Y_MAX_COOL_CR
                    Me.uctlController3.WriteValueToCtrl(Me.uctlController3.nudYMaxCool, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_FAN_STAGE1_COOL_CR
                    Me.uctlController3.WriteValueToCtrl(Me.uctlController3.nudFanStage1Cool, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_FAN_STAGE2_COOL_CR
                    Me.uctlController3.WriteValueToCtrl(Me.uctlController3.nudFanStage2Cool, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_FAN_STAGE3_COOL_CR
                    ' Address 283, the last word for uctlController3.
                    Me.uctlController3.WriteValueToCtrl(Me.uctlController3.nudFanStage3Cool, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_BASE_SETPOINT_RESET_CR
                    ' Address 284 = 188 + 96, the first word for uctlController4.
                    Me.uctlController4.WriteValueToCtrl(Me.uctlController4.nudBaseSetpointReset, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_LOWERING_STANDBY_CR
                    Me.uctlController4.WriteValueToCtrl(Me.uctlController4.nudLoweringStandby, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_LOWERING_UNOCCUP_CR
                    Me.uctlController4.WriteValueToCtrl(Me.uctlController4.nudLoweringUnoccup, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_DEAD_BAND_CR
                    Me.uctlController4.WriteValueToCtrl(Me.uctlController4.nudDeadBand, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_ANTI_FREEZE_CR
                    Me.uctlController4.WriteValueToCtrl(Me.uctlController4.nudAntiFreeze, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_CONTROLLER_MODE_CR
                    Me.uctlController4.WriteValueToCtrl(Me.uctlController4.cbControllerMode, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_OCCUP_SELECTION_CR
                    Me.uctlController4.WriteValueToCtrl(Me.uctlController4.cbOccupSelection, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_VALUE_SELECTION_CR
                    Me.uctlController4.WriteValueToCtrl(Me.uctlController4.cbValueSelection, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_SETPOINT_SELECTION_CR
                    Me.uctlController4.WriteValueToCtrl(Me.uctlController4.cbSetpointSelection, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_HOLD_OFF_SELECTION_CR
                    Me.uctlController4.WriteValueToCtrl(Me.uctlController4.cbHoldOffSelection, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_PWM_CYCLE_CR
                    ' Address 294 = 284 + 10.
                    Me.uctlController4.WriteValueToCtrl(Me.uctlController4.nudPWMCycle, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_LOWERING_DELAY_CR
                    Me.uctlController4.WriteValueToCtrl(Me.uctlController4.nudLoweringDelay, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_MIN_ON_TIME_CR
                    Me.uctlController4.WriteValueToCtrl(Me.uctlController4.nudMinOnTime, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_MIN_MAX_MODE_CR
                    Me.uctlController4.WriteValueToCtrl(Me.uctlController4.cbMinMaxMode, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_SYMBOL_HEAT_COOL_CR
                    Me.uctlController4.WriteValueToCtrl(Me.uctlController4.cbSymbolHeatCool, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_SHOW_DEWPOINT_CR
                    Me.uctlController4.WriteValueToCtrl(Me.uctlController4.cbShowDewpoint, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_FAN_STAGES_CR
                    ' Address 300 = 284 + 16.
                    Me.uctlController4.WriteValueToCtrl(Me.uctlController4.cbFanStagesCtr, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_FAN_IS_MAIN_CR
                    Me.uctlController4.WriteValueToCtrl(Me.uctlController4.cbFanIsMain, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_XP_HEAT_CR
                    ' Address 302 = 284 + 18.
                    Me.uctlController4.WriteValueToCtrl(Me.uctlController4.nudXpHeat, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_TN_HEAT_CR
                    Me.uctlController4.WriteValueToCtrl(Me.uctlController4.nudTnHeat, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_Y_MIN_HEAT_CR
                    Me.uctlController4.WriteValueToCtrl(Me.uctlController4.nudYMinHeat, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_Y_MAX_HEAT_CR
                    Me.uctlController4.WriteValueToCtrl(Me.uctlController4.nudYMaxHeat, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_FAN_STAGE1_HEAT_CR
                    Me.uctlController4.WriteValueToCtrl(Me.uctlController4.nudFanStage1Heat, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_FAN_STAGE2_HEAT_CR
                    Me.uctlController4.WriteValueToCtrl(Me.uctlController4.nudFanStage2Heat, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_FAN_STAGE3_HEAT_CR
                    Me.uctlController4.WriteValueToCtrl(Me.uctlController4.nudFanStage3Heat, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_XP_COOL_CR
                    ' Address 309 = 284 + 25.
                    Me.uctlController4.WriteValueToCtrl(Me.uctlController4.nudXpCool, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_TN_COOL_CR
                    Me.uctlController4.WriteValueToCtrl(Me.uctlController4.nudTnCool, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_Y_MIN_COOL_CR
                    Me.uctlController4.WriteValueToCtrl(Me.uctlController4.nudYMinCool, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_Y_MAX_COOL_CR
                    Me.uctlController4.WriteValueToCtrl(Me.uctlController4.nudYMaxCool, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_FAN_STAGE1_COOL_CR
                    Me.uctlController4.WriteValueToCtrl(Me.uctlController4.nudFanStage1Cool, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_FAN_STAGE2_COOL_CR
                    Me.uctlController4.WriteValueToCtrl(Me.uctlController4.nudFanStage2Cool, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_FAN_STAGE3_COOL_CR
                    ' Address 315, the last word for uctlController4.
                    Me.uctlController4.WriteValueToCtrl(Me.uctlController4.nudFanStage3Cool, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_BASE_SETPOINT_RESET_CR
                    ' Address 316 = 188 + 128, the first word for uctlController5.
                    Me.uctlController5.WriteValueToCtrl(Me.uctlController5.nudBaseSetpointReset, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_LOWERING_STANDBY_CR
                    Me.uctlController5.WriteValueToCtrl(Me.uctlController5.nudLoweringStandby, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_LOWERING_UNOCCUP_CR
                    Me.uctlController5.WriteValueToCtrl(Me.uctlController5.nudLoweringUnoccup, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_DEAD_BAND_CR
                    Me.uctlController5.WriteValueToCtrl(Me.uctlController5.nudDeadBand, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_ANTI_FREEZE_CR
                    Me.uctlController5.WriteValueToCtrl(Me.uctlController5.nudAntiFreeze, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_CONTROLLER_MODE_CR
                    Me.uctlController5.WriteValueToCtrl(Me.uctlController5.cbControllerMode, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_OCCUP_SELECTION_CR
                    Me.uctlController5.WriteValueToCtrl(Me.uctlController5.cbOccupSelection, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_VALUE_SELECTION_CR
                    Me.uctlController5.WriteValueToCtrl(Me.uctlController5.cbValueSelection, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_SETPOINT_SELECTION_CR
                    Me.uctlController5.WriteValueToCtrl(Me.uctlController5.cbSetpointSelection, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_HOLD_OFF_SELECTION_CR
                    Me.uctlController5.WriteValueToCtrl(Me.uctlController5.cbHoldOffSelection, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_PWM_CYCLE_CR
                    ' Address 326 = 316 + 10.
                    Me.uctlController5.WriteValueToCtrl(Me.uctlController5.nudPWMCycle, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_LOWERING_DELAY_CR
                    Me.uctlController5.WriteValueToCtrl(Me.uctlController5.nudLoweringDelay, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_MIN_ON_TIME_CR
                    Me.uctlController5.WriteValueToCtrl(Me.uctlController5.nudMinOnTime, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_MIN_MAX_MODE_CR
                    Me.uctlController5.WriteValueToCtrl(Me.uctlController5.cbMinMaxMode, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_SYMBOL_HEAT_COOL_CR
                    Me.uctlController5.WriteValueToCtrl(Me.uctlController5.cbSymbolHeatCool, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_SHOW_DEWPOINT_CR
                    Me.uctlController5.WriteValueToCtrl(Me.uctlController5.cbShowDewpoint, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_FAN_STAGES_CR
                    ' Address 332 = 316 + 16.
                    Me.uctlController5.WriteValueToCtrl(Me.uctlController5.cbFanStagesCtr, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_FAN_IS_MAIN_CR
                    Me.uctlController5.WriteValueToCtrl(Me.uctlController5.cbFanIsMain, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_XP_HEAT_CR
                    ' Address 334 = 316 + 18.
                    Me.uctlController5.WriteValueToCtrl(Me.uctlController5.nudXpHeat, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_TN_HEAT_CR
                    Me.uctlController5.WriteValueToCtrl(Me.uctlController5.nudTnHeat, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_Y_MIN_HEAT_CR
                    Me.uctlController5.WriteValueToCtrl(Me.uctlController5.nudYMinHeat, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_Y_MAX_HEAT_CR
                    Me.uctlController5.WriteValueToCtrl(Me.uctlController5.nudYMaxHeat, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_FAN_STAGE1_HEAT_CR
                    Me.uctlController5.WriteValueToCtrl(Me.uctlController5.nudFanStage1Heat, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_FAN_STAGE2_HEAT_CR
                    Me.uctlController5.WriteValueToCtrl(Me.uctlController5.nudFanStage2Heat, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_FAN_STAGE3_HEAT_CR
                    Me.uctlController5.WriteValueToCtrl(Me.uctlController5.nudFanStage3Heat, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_XP_COOL_CR
                    ' Address 341 = 316 + 25.
                    Me.uctlController5.WriteValueToCtrl(Me.uctlController5.nudXpCool, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_TN_COOL_CR
                    Me.uctlController5.WriteValueToCtrl(Me.uctlController5.nudTnCool, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_Y_MIN_COOL_CR
                    Me.uctlController5.WriteValueToCtrl(Me.uctlController5.nudYMinCool, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_Y_MAX_COOL_CR
                    Me.uctlController5.WriteValueToCtrl(Me.uctlController5.nudYMaxCool, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_FAN_STAGE1_COOL_CR
                    Me.uctlController5.WriteValueToCtrl(Me.uctlController5.nudFanStage1Cool, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_FAN_STAGE2_COOL_CR
                    Me.uctlController5.WriteValueToCtrl(Me.uctlController5.nudFanStage2Cool, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_FAN_STAGE3_COOL_CR
                    ' Address 347, the last word for uctlController5.
                    Me.uctlController5.WriteValueToCtrl(Me.uctlController5.nudFanStage3Cool, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_BASE_SETPOINT_RESET_CR
                    ' Address 348 = 188 + 160, the first word for uctlController6.
                    Me.uctlController6.WriteValueToCtrl(Me.uctlController6.nudBaseSetpointReset, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_LOWERING_STANDBY_CR
                    Me.uctlController6.WriteValueToCtrl(Me.uctlController6.nudLoweringStandby, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_LOWERING_UNOCCUP_CR
                    Me.uctlController6.WriteValueToCtrl(Me.uctlController6.nudLoweringUnoccup, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_DEAD_BAND_CR
                    Me.uctlController6.WriteValueToCtrl(Me.uctlController6.nudDeadBand, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_ANTI_FREEZE_CR
                    Me.uctlController6.WriteValueToCtrl(Me.uctlController6.nudAntiFreeze, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_CONTROLLER_MODE_CR
                    Me.uctlController6.WriteValueToCtrl(Me.uctlController6.cbControllerMode, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_OCCUP_SELECTION_CR
                    Me.uctlController6.WriteValueToCtrl(Me.uctlController6.cbOccupSelection, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_VALUE_SELECTION_CR
                    Me.uctlController6.WriteValueToCtrl(Me.uctlController6.cbValueSelection, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_SETPOINT_SELECTION_CR
                    Me.uctlController6.WriteValueToCtrl(Me.uctlController6.cbSetpointSelection, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_HOLD_OFF_SELECTION_CR
                    Me.uctlController6.WriteValueToCtrl(Me.uctlController6.cbHoldOffSelection, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_PWM_CYCLE_CR
                    ' Address 358 = 348 + 10.
                    Me.uctlController6.WriteValueToCtrl(Me.uctlController6.nudPWMCycle, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_LOWERING_DELAY_CR
                    Me.uctlController6.WriteValueToCtrl(Me.uctlController6.nudLoweringDelay, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_MIN_ON_TIME_CR
                    Me.uctlController6.WriteValueToCtrl(Me.uctlController6.nudMinOnTime, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_MIN_MAX_MODE_CR
                    Me.uctlController6.WriteValueToCtrl(Me.uctlController6.cbMinMaxMode, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_SYMBOL_HEAT_COOL_CR
                    Me.uctlController6.WriteValueToCtrl(Me.uctlController6.cbSymbolHeatCool, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_SHOW_DEWPOINT_CR
                    Me.uctlController6.WriteValueToCtrl(Me.uctlController6.cbShowDewpoint, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_FAN_STAGES_CR
                    ' Address 364 = 348 + 16.
                    Me.uctlController6.WriteValueToCtrl(Me.uctlController6.cbFanStagesCtr, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_FAN_IS_MAIN_CR
                    Me.uctlController6.WriteValueToCtrl(Me.uctlController6.cbFanIsMain, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_XP_HEAT_CR
                    ' Address 366 = 348 + 18, the start of heating for controller 6.
                    Me.uctlController6.WriteValueToCtrl(Me.uctlController6.nudXpHeat, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_TN_HEAT_CR
                    Me.uctlController6.WriteValueToCtrl(Me.uctlController6.nudTnHeat, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_Y_MIN_HEAT_CR
                    Me.uctlController6.WriteValueToCtrl(Me.uctlController6.nudYMinHeat, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_Y_MAX_HEAT_CR
                    Me.uctlController6.WriteValueToCtrl(Me.uctlController6.nudYMaxHeat, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_FAN_STAGE1_HEAT_CR
                    Me.uctlController6.WriteValueToCtrl(Me.uctlController6.nudFanStage1Heat, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_FAN_STAGE2_HEAT_CR
                    ' Address 371 = 348 + 23. A block that stops at 371 leaves stage 3 of heating
                    ' and the whole cooling group of controller 6 untouched.
                    Me.uctlController6.WriteValueToCtrl(Me.uctlController6.nudFanStage2Heat, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_FAN_STAGE3_HEAT_CR
                    ' Address 372. This Case and the seven after it, up to 379, run only when the
                    ' received block reaches past 371. Otherwise these controls keep whatever they
                    ' showed before.
                    Me.uctlController6.WriteValueToCtrl(Me.uctlController6.nudFanStage3Heat, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_XP_COOL_CR
                    ' Address 373 = 348 + 25, the start of cooling for controller 6.
                    Me.uctlController6.WriteValueToCtrl(Me.uctlController6.nudXpCool, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_TN_COOL_CR
                    Me.uctlController6.WriteValueToCtrl(Me.uctlController6.nudTnCool, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_Y_MIN_COOL_CR
                    Me.uctlController6.WriteValueToCtrl(Me.uctlController6.nudYMinCool, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_Y_MAX_COOL_CR
                    Me.uctlController6.WriteValueToCtrl(Me.uctlController6.nudYMaxCool, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_FAN_STAGE1_COOL_CR
                    Me.uctlController6.WriteValueToCtrl(Me.uctlController6.nudFanStage1Cool, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_FAN_STAGE2_COOL_CR
                    Me.uctlController6.WriteValueToCtrl(Me.uctlController6.nudFanStage2Cool, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_FAN_STAGE3_COOL_CR
                    ' Address 379 = 348 + 31, the last controller word.
                    Me.uctlController6.WriteValueToCtrl(Me.uctlController6.nudFanStage3Cool, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE1_TITLE5_CR
                    ' Address 380. Title characters 5 to 14 of external value 1 fill 380 to 389.
                    ' They go to the same uctlExtValue1 panel as its characters 1 to 4 at 104 to
                    ' 107.
                    Me.uctlExtValue1.WriteValueToCtrl(Me.uctlExtValue1.tbExtValueTitle5, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE1_TITLE6_CR
                    Me.uctlExtValue1.WriteValueToCtrl(Me.uctlExtValue1.tbExtValueTitle6, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE1_TITLE7_CR
                    Me.uctlExtValue1.WriteValueToCtrl(Me.uctlExtValue1.tbExtValueTitle7, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE1_TITLE8_CR
                    Me.uctlExtValue1.WriteValueToCtrl(Me.uctlExtValue1.tbExtValueTitle8, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE1_TITLE9_CR
                    Me.uctlExtValue1.WriteValueToCtrl(Me.uctlExtValue1.tbExtValueTitle9, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE1_TITLE10_CR
                    ' Address 385, title character 10 of external value 1.
                    Me.uctlExtValue1.WriteValueToCtrl(Me.uctlExtValue1.tbExtValueTitle10, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE1_TITLE11_CR
                    Me.uctlExtValue1.WriteValueToCtrl(Me.uctlExtValue1.tbExtValueTitle11, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE1_TITLE12_CR
                    Me.uctlExtValue1.WriteValueToCtrl(Me.uctlExtValue1.tbExtValueTitle12, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE1_TITLE13_CR
                    Me.uctlExtValue1.WriteValueToCtrl(Me.uctlExtValue1.tbExtValueTitle13, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE1_TITLE14_CR
                    ' Address 389, title character 14 of external value 1.
                    Me.uctlExtValue1.WriteValueToCtrl(Me.uctlExtValue1.tbExtValueTitle14, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE2_TITLE5_CR
                    ' Address 390 = 380 + 10.
                    Me.uctlExtValue2.WriteValueToCtrl(Me.uctlExtValue2.tbExtValueTitle5, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE2_TITLE6_CR
                    Me.uctlExtValue2.WriteValueToCtrl(Me.uctlExtValue2.tbExtValueTitle6, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE2_TITLE7_CR
                    Me.uctlExtValue2.WriteValueToCtrl(Me.uctlExtValue2.tbExtValueTitle7, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE2_TITLE8_CR
                    Me.uctlExtValue2.WriteValueToCtrl(Me.uctlExtValue2.tbExtValueTitle8, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE2_TITLE9_CR
                    Me.uctlExtValue2.WriteValueToCtrl(Me.uctlExtValue2.tbExtValueTitle9, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE2_TITLE10_CR
                    Me.uctlExtValue2.WriteValueToCtrl(Me.uctlExtValue2.tbExtValueTitle10, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE2_TITLE11_CR
                    Me.uctlExtValue2.WriteValueToCtrl(Me.uctlExtValue2.tbExtValueTitle11, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE2_TITLE12_CR
                    Me.uctlExtValue2.WriteValueToCtrl(Me.uctlExtValue2.tbExtValueTitle12, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE2_TITLE13_CR
                    Me.uctlExtValue2.WriteValueToCtrl(Me.uctlExtValue2.tbExtValueTitle13, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE2_TITLE14_CR
                    ' Address 399.
                    Me.uctlExtValue2.WriteValueToCtrl(Me.uctlExtValue2.tbExtValueTitle14, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE3_TITLE5_CR
                    ' Address 400 = 380 + 20.
                    Me.uctlExtValue3.WriteValueToCtrl(Me.uctlExtValue3.tbExtValueTitle5, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE3_TITLE6_CR
                    Me.uctlExtValue3.WriteValueToCtrl(Me.uctlExtValue3.tbExtValueTitle6, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE3_TITLE7_CR
                    Me.uctlExtValue3.WriteValueToCtrl(Me.uctlExtValue3.tbExtValueTitle7, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE3_TITLE8_CR
                    Me.uctlExtValue3.WriteValueToCtrl(Me.uctlExtValue3.tbExtValueTitle8, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE3_TITLE9_CR
                    Me.uctlExtValue3.WriteValueToCtrl(Me.uctlExtValue3.tbExtValueTitle9, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE3_TITLE10_CR
                    Me.uctlExtValue3.WriteValueToCtrl(Me.uctlExtValue3.tbExtValueTitle10, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE3_TITLE11_CR
                    Me.uctlExtValue3.WriteValueToCtrl(Me.uctlExtValue3.tbExtValueTitle11, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE3_TITLE12_CR
                    Me.uctlExtValue3.WriteValueToCtrl(Me.uctlExtValue3.tbExtValueTitle12, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE3_TITLE13_CR
                    Me.uctlExtValue3.WriteValueToCtrl(Me.uctlExtValue3.tbExtValueTitle13, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE3_TITLE14_CR
                    ' Address 409.
                    Me.uctlExtValue3.WriteValueToCtrl(Me.uctlExtValue3.tbExtValueTitle14, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE4_TITLE5_CR
                    ' Address 410 = 380 + 30.
                    Me.uctlExtValue4.WriteValueToCtrl(Me.uctlExtValue4.tbExtValueTitle5, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE4_TITLE6_CR
                    Me.uctlExtValue4.WriteValueToCtrl(Me.uctlExtValue4.tbExtValueTitle6, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE4_TITLE7_CR
                    Me.uctlExtValue4.WriteValueToCtrl(Me.uctlExtValue4.tbExtValueTitle7, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE4_TITLE8_CR
                    Me.uctlExtValue4.WriteValueToCtrl(Me.uctlExtValue4.tbExtValueTitle8, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE4_TITLE9_CR
                    Me.uctlExtValue4.WriteValueToCtrl(Me.uctlExtValue4.tbExtValueTitle9, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE4_TITLE10_CR
                    Me.uctlExtValue4.WriteValueToCtrl(Me.uctlExtValue4.tbExtValueTitle10, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE4_TITLE11_CR
                    Me.uctlExtValue4.WriteValueToCtrl(Me.uctlExtValue4.tbExtValueTitle11, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE4_TITLE12_CR
                    Me.uctlExtValue4.WriteValueToCtrl(Me.uctlExtValue4.tbExtValueTitle12, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE4_TITLE13_CR
                    Me.uctlExtValue4.WriteValueToCtrl(Me.uctlExtValue4.tbExtValueTitle13, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE4_TITLE14_CR
                    ' Address 419.
                    Me.uctlExtValue4.WriteValueToCtrl(Me.uctlExtValue4.tbExtValueTitle14, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE5_TITLE5_CR
                    ' Address 420 = 380 + 40.
                    Me.uctlExtValue5.WriteValueToCtrl(Me.uctlExtValue5.tbExtValueTitle5, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE5_TITLE6_CR
                    Me.uctlExtValue5.WriteValueToCtrl(Me.uctlExtValue5.tbExtValueTitle6, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE5_TITLE7_CR
                    Me.uctlExtValue5.WriteValueToCtrl(Me.uctlExtValue5.tbExtValueTitle7, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE5_TITLE8_CR
                    Me.uctlExtValue5.WriteValueToCtrl(Me.uctlExtValue5.tbExtValueTitle8, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE5_TITLE9_CR
                    Me.uctlExtValue5.WriteValueToCtrl(Me.uctlExtValue5.tbExtValueTitle9, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE5_TITLE10_CR
                    Me.uctlExtValue5.WriteValueToCtrl(Me.uctlExtValue5.tbExtValueTitle10, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE5_TITLE11_CR
                    Me.uctlExtValue5.WriteValueToCtrl(Me.uctlExtValue5.tbExtValueTitle11, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE5_TITLE12_CR
                    Me.uctlExtValue5.WriteValueToCtrl(Me.uctlExtValue5.tbExtValueTitle12, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE5_TITLE13_CR
                    Me.uctlExtValue5.WriteValueToCtrl(Me.uctlExtValue5.tbExtValueTitle13, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE5_TITLE14_CR
                    ' Address 429.
                    Me.uctlExtValue5.WriteValueToCtrl(Me.uctlExtValue5.tbExtValueTitle14, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE6_TITLE5_CR
                    ' Address 430 = 380 + 50.
                    Me.uctlExtValue6.WriteValueToCtrl(Me.uctlExtValue6.tbExtValueTitle5, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE6_TITLE6_CR
                    Me.uctlExtValue6.WriteValueToCtrl(Me.uctlExtValue6.tbExtValueTitle6, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE6_TITLE7_CR
                    Me.uctlExtValue6.WriteValueToCtrl(Me.uctlExtValue6.tbExtValueTitle7, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE6_TITLE8_CR
                    Me.uctlExtValue6.WriteValueToCtrl(Me.uctlExtValue6.tbExtValueTitle8, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE6_TITLE9_CR
                    Me.uctlExtValue6.WriteValueToCtrl(Me.uctlExtValue6.tbExtValueTitle9, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE6_TITLE10_CR
                    Me.uctlExtValue6.WriteValueToCtrl(Me.uctlExtValue6.tbExtValueTitle10, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE6_TITLE11_CR
                    Me.uctlExtValue6.WriteValueToCtrl(Me.uctlExtValue6.tbExtValueTitle11, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE6_TITLE12_CR
                    Me.uctlExtValue6.WriteValueToCtrl(Me.uctlExtValue6.tbExtValueTitle12, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE6_TITLE13_CR
                    Me.uctlExtValue6.WriteValueToCtrl(Me.uctlExtValue6.tbExtValueTitle13, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE6_TITLE14_CR
                    ' Address 439, the highest address handled. Words in a block that runs past it
                    ' are passed over without effect.
                    Me.uctlExtValue6.WriteValueToCtrl(Me.uctlExtValue6.tbExtValueTitle14, rcvBuf(cnt - startAddress))
            End Select
        Next
    End Sub

    ''' <summary>
    ''' Returns numRegisters configuration registers starting at startAddress; entry i holds the
    ''' register at startAddress + i. An address with no Case is left at 0.
    ''' </summary>
    Public Function ReadConfiguration(ByVal startAddress As T_ADDRESS_CONFIGREG, ByVal numRegisters As Integer) As UShort()
        ' Array bounds in VB are inclusive, so configVal(numRegisters − 1) has exactly
        ' numRegisters entries, and each one starts at 0. numRegisters 0 gives an empty array, the
        ' loop below does not run, and that empty array is returned.
        Dim configVal(numRegisters - 1) As UShort
        ' addr is typed as the enum, so it compares directly with the Case constants. The For loop
        ' still steps through every integer in the range, including values above 439 that have no
        ' member.
        Dim addr As T_ADDRESS_CONFIGREG

        ' addr − startAddress is the position in configVal.
        ' ReadConfiguration(MB_SETP2_UPPER_RANGE_CR, 11) walks 46 to 56 and fills configVal(0) to
        ' configVal(10) from uctlSetpoint2. That is the same range AnalyzeConfiguration spreads
        ' across the same controls.
        For addr = startAddress To startAddress + numRegisters - 1
            ' Each Case reads one control of one panel through that panel's ReadValueFromCtrl. The
            ' addresses and controls match AnalyzeConfiguration Case for Case, so every address is
            ' read from the control that AnalyzeConfiguration writes for it.
            Select Case addr
                Case T_ADDRESS_CONFIGREG.MB_FIRMWARE_CR
                    ' CUShort rounds a fractional result to the nearest whole number, with halves
                    ' going to the even neighbour. It throws OverflowException for a value below 0
                    ' or above 65535, and that exception leaves this method without returning any
                    ' array.
                    configVal(addr - startAddress) = CUShort(Me.uctlCommon1.ReadValueFromCtrl(Me.uctlCommon1.tbFirmware))
                Case T_ADDRESS_CONFIGREG.MB_DEVICE_TYPE_CR
                    ' Address 1, configVal(1) for a read from 0.
                    configVal(addr - startAddress) = CUShort(Me.uctlCommon1.ReadValueFromCtrl(Me.uctlCommon1.tbDeviceType))
                Case T_ADDRESS_CONFIGREG.MB_PARA_VERSION_CR
                    ' Address 2. Address 3 has no Case, so a read of 0 to 3 returns configVal(3) =
                    ' 0.
                    configVal(addr - startAddress) = CUShort(Me.uctlCommon1.ReadValueFromCtrl(Me.uctlCommon1.tbParaVersionIn))
                Case T_ADDRESS_CONFIGREG.MB_IO_VERSION_CR
                    ' Address 4. This is configVal(0) for a read from 4, and configVal(4) for a
                    ' read from 0.
                    configVal(addr - startAddress) = CUShort(Me.uctlCommon1.ReadValueFromCtrl(Me.uctlCommon1.cbIoVersion))
                Case T_ADDRESS_CONFIGREG.MB_LOCATION_CR
                    ' Address 5, configVal(1) for a read from 4.
                    configVal(addr - startAddress) = CUShort(Me.uctlCommon1.ReadValueFromCtrl(Me.uctlCommon1.nudLocation))
                Case T_ADDRESS_CONFIGREG.MB_MIN_RESP_TIME_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlCommon1.ReadValueFromCtrl(Me.uctlCommon1.nudMinRespTime))
                Case T_ADDRESS_CONFIGREG.MB_DATE_DISPLAY_CR
                    ' Address 7. This word and the next two come from cbDateDisplay, cbTimeDisplay
                    ' and cbTimeMode in that order.
                    configVal(addr - startAddress) = CUShort(Me.uctlCommon1.ReadValueFromCtrl(Me.uctlCommon1.cbDateDisplay))
                Case T_ADDRESS_CONFIGREG.MB_TIME_DISPLAY_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlCommon1.ReadValueFromCtrl(Me.uctlCommon1.cbTimeDisplay))
                Case T_ADDRESS_CONFIGREG.MB_TIME_MODE_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlCommon1.ReadValueFromCtrl(Me.uctlCommon1.cbTimeMode))
                Case T_ADDRESS_CONFIGREG.MB_DEV_ROTATE_CR
                    ' Address 10, configVal(6) for a read from 4.
                    configVal(addr - startAddress) = CUShort(Me.uctlCommon1.ReadValueFromCtrl(Me.uctlCommon1.cbDevRotation))
                Case T_ADDRESS_CONFIGREG.MB_BUTTON_VOLUME_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlCommon1.ReadValueFromCtrl(Me.uctlCommon1.nudButtonVolume))
                Case T_ADDRESS_CONFIGREG.MB_LOCK_EXT_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlCommon1.ReadValueFromCtrl(Me.uctlCommon1.nudLockExt))
                Case T_ADDRESS_CONFIGREG.MB_TEMP_OFFSET_CR
                    ' Address 13, configVal(9) for a read from 4.
                    configVal(addr - startAddress) = CUShort(Me.uctlCommon1.ReadValueFromCtrl(Me.uctlCommon1.nudTempOffset))
                Case T_ADDRESS_CONFIGREG.MB_HUMID_OFFSET_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlCommon1.ReadValueFromCtrl(Me.uctlCommon1.nudHumidOffset))
                Case T_ADDRESS_CONFIGREG.MB_PASS_CODE_CR
                    ' Address 15, configVal(11) for a read from 4.
                    configVal(addr - startAddress) = CUShort(Me.uctlCommon1.ReadValueFromCtrl(Me.uctlCommon1.nudPassCode))
                Case T_ADDRESS_CONFIGREG.MB_MODE_MENU_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlCommon1.ReadValueFromCtrl(Me.uctlCommon1.cbOperationModeMenu))
                Case T_ADDRESS_CONFIGREG.MB_MODE_RESET_CR
                    ' Address 17, the last Common word and configVal(13) for a read from 4. A
                    ' 14-register read from 4 therefore covers exactly the Common panel.
                    configVal(addr - startAddress) = CUShort(Me.uctlCommon1.ReadValueFromCtrl(Me.uctlCommon1.cbOperationModeReset))
                Case T_ADDRESS_CONFIGREG.MB_LCD_BG_COLOR_CR
                    ' Address 18. The LCD Cases assign without CUShort, unlike the Common Cases
                    ' above. The conversion to UShort therefore follows from the type that
                    ' uctlLCD1.ReadValueFromCtrl returns.
                    configVal(addr - startAddress) = Me.uctlLCD1.ReadValueFromCtrl(Me.uctlLCD1.cbBgColor)
                Case T_ADDRESS_CONFIGREG.MB_LCD_CONTRAST_CR
                    ' Address 19, configVal(1) for a read from 18.
                    configVal(addr - startAddress) = Me.uctlLCD1.ReadValueFromCtrl(Me.uctlLCD1.nudContrast)
                Case T_ADDRESS_CONFIGREG.MB_LCD_BG_STANDARD_CR
                    configVal(addr - startAddress) = Me.uctlLCD1.ReadValueFromCtrl(Me.uctlLCD1.nudLcdBgStandard)
                Case T_ADDRESS_CONFIGREG.MB_LCD_BG_IDLE_CR
                    configVal(addr - startAddress) = Me.uctlLCD1.ReadValueFromCtrl(Me.uctlLCD1.nudLcdBgIdle)
                Case T_ADDRESS_CONFIGREG.MB_LCD_BG_STANDBY_CR
                    ' Address 22, configVal(4) for a read from 18.
                    configVal(addr - startAddress) = Me.uctlLCD1.ReadValueFromCtrl(Me.uctlLCD1.nudLcdBgStandby)
                Case T_ADDRESS_CONFIGREG.MB_LCD_FONT_BG_STANDARD_CR
                    configVal(addr - startAddress) = Me.uctlLCD1.ReadValueFromCtrl(Me.uctlLCD1.nudFontBgStandard)
                Case T_ADDRESS_CONFIGREG.MB_LCD_FONT_BG_IDLE_CR
                    configVal(addr - startAddress) = Me.uctlLCD1.ReadValueFromCtrl(Me.uctlLCD1.nudFontBgIdle)
                Case T_ADDRESS_CONFIGREG.MB_LCD_FONT_BG_STANDBY_CR
                    ' Address 25, configVal(7) for a read from 18.
                    configVal(addr - startAddress) = Me.uctlLCD1.ReadValueFromCtrl(Me.uctlLCD1.nudFontBgStandby)
                Case T_ADDRESS_CONFIGREG.MB_LCD_NR_SUB_MENU_CR
                    configVal(addr - startAddress) = Me.uctlLCD1.ReadValueFromCtrl(Me.uctlLCD1.nudNrSubMenu)
                Case T_ADDRESS_CONFIGREG.MB_LCD_UPDATE_DISPLAY_CR
                    configVal(addr - startAddress) = Me.uctlLCD1.ReadValueFromCtrl(Me.uctlLCD1.nudUpdateDisplay)
                Case T_ADDRESS_CONFIGREG.MB_LCD_CLEAN_TIME_CR
                    ' Address 28, configVal(10) for a read from 18.
                    configVal(addr - startAddress) = Me.uctlLCD1.ReadValueFromCtrl(Me.uctlLCD1.nudCleanTime)
                Case T_ADDRESS_CONFIGREG.MB_LCD_IDLE_TIME_CR
                    configVal(addr - startAddress) = Me.uctlLCD1.ReadValueFromCtrl(Me.uctlLCD1.nudIdleTime)
                Case T_ADDRESS_CONFIGREG.MB_LCD_STANDBY_TIME_CR
                    configVal(addr - startAddress) = Me.uctlLCD1.ReadValueFromCtrl(Me.uctlLCD1.nudStandbyTime)
                Case T_ADDRESS_CONFIGREG.MB_LCD_MENU_MODE_TIME_CR
                    ' Address 31, configVal(13) for a read from 18.
                    configVal(addr - startAddress) = Me.uctlLCD1.ReadValueFromCtrl(Me.uctlLCD1.nudMenuModeTime)
                Case T_ADDRESS_CONFIGREG.MB_LCD_DIRECT_MODE_TIME_CR
                    configVal(addr - startAddress) = Me.uctlLCD1.ReadValueFromCtrl(Me.uctlLCD1.nudDirectModeTime)
                Case T_ADDRESS_CONFIGREG.MB_LCD_TIME_SUB_MENU_CR
                    configVal(addr - startAddress) = Me.uctlLCD1.ReadValueFromCtrl(Me.uctlLCD1.nudTimeSubMenu)
                Case T_ADDRESS_CONFIGREG.MB_LCD_STANDARD_SCREEN_CR
                    ' Address 34, the last LCD word. A 17-register read from 18 ends here.
                    configVal(addr - startAddress) = Me.uctlLCD1.ReadValueFromCtrl(Me.uctlLCD1.cbStandardScreen)
                Case T_ADDRESS_CONFIGREG.MB_SETP1_UPPER_RANGE_CR
                    ' Address 35. The setpoint Cases go back to CUShort. Only the range the
                    ' address falls in picks which of the six identically named panels is read:
                    ' setpoint n starts at 35 + 11 × (n − 1).
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint1.ReadValueFromCtrl(Me.uctlSetpoint1.nudUpperRange))
                Case T_ADDRESS_CONFIGREG.MB_SETP1_LOWER_RANGE_CR
                    ' Address 36, configVal(1) for a read from 35.
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint1.ReadValueFromCtrl(Me.uctlSetpoint1.nudLowerRange))
                Case T_ADDRESS_CONFIGREG.MB_SETP1_STEP_SIZE_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint1.ReadValueFromCtrl(Me.uctlSetpoint1.nudStepSize))
                Case T_ADDRESS_CONFIGREG.MB_SETP1_BASE_CR
                    ' Address 38, offset 3 of setpoint 1.
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint1.ReadValueFromCtrl(Me.uctlSetpoint1.nudBase))
                Case T_ADDRESS_CONFIGREG.MB_SETP1_UNIT_CHAR1_CR
                    ' Address 39. Each unit character is read from its own control into its own
                    ' word, at 39, 40 and 41.
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint1.ReadValueFromCtrl(Me.uctlSetpoint1.tbUnitChar1))
                Case T_ADDRESS_CONFIGREG.MB_SETP1_UNIT_CHAR2_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint1.ReadValueFromCtrl(Me.uctlSetpoint1.tbUnitChar2))
                Case T_ADDRESS_CONFIGREG.MB_SETP1_UNIT_CHAR3_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint1.ReadValueFromCtrl(Me.uctlSetpoint1.tbUnitChar3))
                Case T_ADDRESS_CONFIGREG.MB_SETP1_TITLE1_CR
                    ' Address 42. Title characters 1 to 4 of setpoint 1 fill the words at 42 to
                    ' 45.
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint1.ReadValueFromCtrl(Me.uctlSetpoint1.tbSetpointTitle1))
                Case T_ADDRESS_CONFIGREG.MB_SETP1_TITLE2_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint1.ReadValueFromCtrl(Me.uctlSetpoint1.tbSetpointTitle2))
                Case T_ADDRESS_CONFIGREG.MB_SETP1_TITLE3_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint1.ReadValueFromCtrl(Me.uctlSetpoint1.tbSetpointTitle3))
                Case T_ADDRESS_CONFIGREG.MB_SETP1_TITLE4_CR
                    ' Address 45, the last word from uctlSetpoint1, and configVal(10) for a read
                    ' from 35.
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint1.ReadValueFromCtrl(Me.uctlSetpoint1.tbSetpointTitle4))
                Case T_ADDRESS_CONFIGREG.MB_SETP2_UPPER_RANGE_CR
                    ' Address 46 = 35 + 11. This is configVal(11) for a read from 35, so one
                    ' 22-register read covers setpoints 1 and 2.
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint2.ReadValueFromCtrl(Me.uctlSetpoint2.nudUpperRange))
                Case T_ADDRESS_CONFIGREG.MB_SETP2_LOWER_RANGE_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint2.ReadValueFromCtrl(Me.uctlSetpoint2.nudLowerRange))
                Case T_ADDRESS_CONFIGREG.MB_SETP2_STEP_SIZE_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint2.ReadValueFromCtrl(Me.uctlSetpoint2.nudStepSize))
                Case T_ADDRESS_CONFIGREG.MB_SETP2_BASE_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint2.ReadValueFromCtrl(Me.uctlSetpoint2.nudBase))
                Case T_ADDRESS_CONFIGREG.MB_SETP2_UNIT_CHAR1_CR
                    ' Address 50 = 46 + 4.
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint2.ReadValueFromCtrl(Me.uctlSetpoint2.tbUnitChar1))
                Case T_ADDRESS_CONFIGREG.MB_SETP2_UNIT_CHAR2_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint2.ReadValueFromCtrl(Me.uctlSetpoint2.tbUnitChar2))
                Case T_ADDRESS_CONFIGREG.MB_SETP2_UNIT_CHAR3_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint2.ReadValueFromCtrl(Me.uctlSetpoint2.tbUnitChar3))
                Case T_ADDRESS_CONFIGREG.MB_SETP2_TITLE1_CR
                    ' Address 53 = 46 + 7.
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint2.ReadValueFromCtrl(Me.uctlSetpoint2.tbSetpointTitle1))
                Case T_ADDRESS_CONFIGREG.MB_SETP2_TITLE2_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint2.ReadValueFromCtrl(Me.uctlSetpoint2.tbSetpointTitle2))
                Case T_ADDRESS_CONFIGREG.MB_SETP2_TITLE3_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint2.ReadValueFromCtrl(Me.uctlSetpoint2.tbSetpointTitle3))
                Case T_ADDRESS_CONFIGREG.MB_SETP2_TITLE4_CR
                    ' Address 56, the last word from uctlSetpoint2.
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint2.ReadValueFromCtrl(Me.uctlSetpoint2.tbSetpointTitle4))
                Case T_ADDRESS_CONFIGREG.MB_SETP3_UPPER_RANGE_CR
                    ' Address 57 = 35 + 22.
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint3.ReadValueFromCtrl(Me.uctlSetpoint3.nudUpperRange))
                Case T_ADDRESS_CONFIGREG.MB_SETP3_LOWER_RANGE_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint3.ReadValueFromCtrl(Me.uctlSetpoint3.nudLowerRange))
                Case T_ADDRESS_CONFIGREG.MB_SETP3_STEP_SIZE_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint3.ReadValueFromCtrl(Me.uctlSetpoint3.nudStepSize))
                Case T_ADDRESS_CONFIGREG.MB_SETP3_BASE_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint3.ReadValueFromCtrl(Me.uctlSetpoint3.nudBase))
                Case T_ADDRESS_CONFIGREG.MB_SETP3_UNIT_CHAR1_CR
                    ' Address 61 = 57 + 4.
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint3.ReadValueFromCtrl(Me.uctlSetpoint3.tbUnitChar1))
                Case T_ADDRESS_CONFIGREG.MB_SETP3_UNIT_CHAR2_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint3.ReadValueFromCtrl(Me.uctlSetpoint3.tbUnitChar2))
                Case T_ADDRESS_CONFIGREG.MB_SETP3_UNIT_CHAR3_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint3.ReadValueFromCtrl(Me.uctlSetpoint3.tbUnitChar3))
                Case T_ADDRESS_CONFIGREG.MB_SETP3_TITLE1_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint3.ReadValueFromCtrl(Me.uctlSetpoint3.tbSetpointTitle1))
                Case T_ADDRESS_CONFIGREG.MB_SETP3_TITLE2_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint3.ReadValueFromCtrl(Me.uctlSetpoint3.tbSetpointTitle2))
                Case T_ADDRESS_CONFIGREG.MB_SETP3_TITLE3_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint3.ReadValueFromCtrl(Me.uctlSetpoint3.tbSetpointTitle3))
                Case T_ADDRESS_CONFIGREG.MB_SETP3_TITLE4_CR
                    ' Address 67, the last word from uctlSetpoint3.
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint3.ReadValueFromCtrl(Me.uctlSetpoint3.tbSetpointTitle4))
                Case T_ADDRESS_CONFIGREG.MB_SETP4_UPPER_RANGE_CR
                    ' Address 68 = 35 + 33.
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint4.ReadValueFromCtrl(Me.uctlSetpoint4.nudUpperRange))
                Case T_ADDRESS_CONFIGREG.MB_SETP4_LOWER_RANGE_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint4.ReadValueFromCtrl(Me.uctlSetpoint4.nudLowerRange))
                Case T_ADDRESS_CONFIGREG.MB_SETP4_STEP_SIZE_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint4.ReadValueFromCtrl(Me.uctlSetpoint4.nudStepSize))
                Case T_ADDRESS_CONFIGREG.MB_SETP4_BASE_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint4.ReadValueFromCtrl(Me.uctlSetpoint4.nudBase))
                Case T_ADDRESS_CONFIGREG.MB_SETP4_UNIT_CHAR1_CR
                    ' Address 72 = 68 + 4.
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint4.ReadValueFromCtrl(Me.uctlSetpoint4.tbUnitChar1))
                Case T_ADDRESS_CONFIGREG.MB_SETP4_UNIT_CHAR2_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint4.ReadValueFromCtrl(Me.uctlSetpoint4.tbUnitChar2))
                Case T_ADDRESS_CONFIGREG.MB_SETP4_UNIT_CHAR3_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint4.ReadValueFromCtrl(Me.uctlSetpoint4.tbUnitChar3))
                Case T_ADDRESS_CONFIGREG.MB_SETP4_TITLE1_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint4.ReadValueFromCtrl(Me.uctlSetpoint4.tbSetpointTitle1))
                Case T_ADDRESS_CONFIGREG.MB_SETP4_TITLE2_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint4.ReadValueFromCtrl(Me.uctlSetpoint4.tbSetpointTitle2))
                Case T_ADDRESS_CONFIGREG.MB_SETP4_TITLE3_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint4.ReadValueFromCtrl(Me.uctlSetpoint4.tbSetpointTitle3))
                Case T_ADDRESS_CONFIGREG.MB_SETP4_TITLE4_CR
                    ' Address 78, the last word from uctlSetpoint4.
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint4.ReadValueFromCtrl(Me.uctlSetpoint4.tbSetpointTitle4))
                Case T_ADDRESS_CONFIGREG.MB_SETP5_UPPER_RANGE_CR
                    ' Address 79 = 35 + 44.
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint5.ReadValueFromCtrl(Me.uctlSetpoint5.nudUpperRange))
                Case T_ADDRESS_CONFIGREG.MB_SETP5_LOWER_RANGE_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint5.ReadValueFromCtrl(Me.uctlSetpoint5.nudLowerRange))
                Case T_ADDRESS_CONFIGREG.MB_SETP5_STEP_SIZE_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint5.ReadValueFromCtrl(Me.uctlSetpoint5.nudStepSize))
                Case T_ADDRESS_CONFIGREG.MB_SETP5_BASE_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint5.ReadValueFromCtrl(Me.uctlSetpoint5.nudBase))
                Case T_ADDRESS_CONFIGREG.MB_SETP5_UNIT_CHAR1_CR
                    ' Address 83 = 79 + 4.
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint5.ReadValueFromCtrl(Me.uctlSetpoint5.tbUnitChar1))
                Case T_ADDRESS_CONFIGREG.MB_SETP5_UNIT_CHAR2_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint5.ReadValueFromCtrl(Me.uctlSetpoint5.tbUnitChar2))
                Case T_ADDRESS_CONFIGREG.MB_SETP5_UNIT_CHAR3_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint5.ReadValueFromCtrl(Me.uctlSetpoint5.tbUnitChar3))
                Case T_ADDRESS_CONFIGREG.MB_SETP5_TITLE1_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint5.ReadValueFromCtrl(Me.uctlSetpoint5.tbSetpointTitle1))
                Case T_ADDRESS_CONFIGREG.MB_SETP5_TITLE2_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint5.ReadValueFromCtrl(Me.uctlSetpoint5.tbSetpointTitle2))
                Case T_ADDRESS_CONFIGREG.MB_SETP5_TITLE3_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint5.ReadValueFromCtrl(Me.uctlSetpoint5.tbSetpointTitle3))
                Case T_ADDRESS_CONFIGREG.MB_SETP5_TITLE4_CR
                    ' Address 89, the last word from uctlSetpoint5.
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint5.ReadValueFromCtrl(Me.uctlSetpoint5.tbSetpointTitle4))
                Case T_ADDRESS_CONFIGREG.MB_SETP6_UPPER_RANGE_CR
                    ' Address 90 = 35 + 55.
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint6.ReadValueFromCtrl(Me.uctlSetpoint6.nudUpperRange))
                Case T_ADDRESS_CONFIGREG.MB_SETP6_LOWER_RANGE_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint6.ReadValueFromCtrl(Me.uctlSetpoint6.nudLowerRange))
                Case T_ADDRESS_CONFIGREG.MB_SETP6_STEP_SIZE_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint6.ReadValueFromCtrl(Me.uctlSetpoint6.nudStepSize))
                Case T_ADDRESS_CONFIGREG.MB_SETP6_BASE_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint6.ReadValueFromCtrl(Me.uctlSetpoint6.nudBase))
                Case T_ADDRESS_CONFIGREG.MB_SETP6_UNIT_CHAR1_CR
                    ' Address 94 = 90 + 4.
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint6.ReadValueFromCtrl(Me.uctlSetpoint6.tbUnitChar1))
                Case T_ADDRESS_CONFIGREG.MB_SETP6_UNIT_CHAR2_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint6.ReadValueFromCtrl(Me.uctlSetpoint6.tbUnitChar2))
                Case T_ADDRESS_CONFIGREG.MB_SETP6_UNIT_CHAR3_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint6.ReadValueFromCtrl(Me.uctlSetpoint6.tbUnitChar3))
                Case T_ADDRESS_CONFIGREG.MB_SETP6_TITLE1_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint6.ReadValueFromCtrl(Me.uctlSetpoint6.tbSetpointTitle1))
                Case T_ADDRESS_CONFIGREG.MB_SETP6_TITLE2_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint6.ReadValueFromCtrl(Me.uctlSetpoint6.tbSetpointTitle2))
                Case T_ADDRESS_CONFIGREG.MB_SETP6_TITLE3_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint6.ReadValueFromCtrl(Me.uctlSetpoint6.tbSetpointTitle3))
                Case T_ADDRESS_CONFIGREG.MB_SETP6_TITLE4_CR
                    ' Address 100, the last setpoint word. A 66-register read from 35 ends here.
                    configVal(addr - startAddress) = CUShort(Me.uctlSetpoint6.ReadValueFromCtrl(Me.uctlSetpoint6.tbSetpointTitle4))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE1_UNIT_CHAR1_CR
                    ' Address 101. The unit characters and title characters 1 to 4 of each
                    ' external value are read in this range. Title characters 5 to 14 of the same
                    ' panels are read by the Cases for 380 to 439.
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue1.ReadValueFromCtrl(Me.uctlExtValue1.tbUnitChar1))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE1_UNIT_CHAR2_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue1.ReadValueFromCtrl(Me.uctlExtValue1.tbUnitChar2))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE1_UNIT_CHAR3_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue1.ReadValueFromCtrl(Me.uctlExtValue1.tbUnitChar3))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE1_TITLE1_CR
                    ' Address 104 = 101 + 3, title character 1 of external value 1.
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue1.ReadValueFromCtrl(Me.uctlExtValue1.tbExtValueTitle1))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE1_TITLE2_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue1.ReadValueFromCtrl(Me.uctlExtValue1.tbExtValueTitle2))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE1_TITLE3_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue1.ReadValueFromCtrl(Me.uctlExtValue1.tbExtValueTitle3))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE1_TITLE4_CR
                    ' Address 107, the last word of external value 1 in this range. Its fifth
                    ' title character is read at address 380.
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue1.ReadValueFromCtrl(Me.uctlExtValue1.tbExtValueTitle4))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE2_UNIT_CHAR1_CR
                    ' Address 108 = 101 + 7.
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue2.ReadValueFromCtrl(Me.uctlExtValue2.tbUnitChar1))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE2_UNIT_CHAR2_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue2.ReadValueFromCtrl(Me.uctlExtValue2.tbUnitChar2))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE2_UNIT_CHAR3_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue2.ReadValueFromCtrl(Me.uctlExtValue2.tbUnitChar3))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE2_TITLE1_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue2.ReadValueFromCtrl(Me.uctlExtValue2.tbExtValueTitle1))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE2_TITLE2_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue2.ReadValueFromCtrl(Me.uctlExtValue2.tbExtValueTitle2))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE2_TITLE3_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue2.ReadValueFromCtrl(Me.uctlExtValue2.tbExtValueTitle3))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE2_TITLE4_CR
                    ' Address 114.
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue2.ReadValueFromCtrl(Me.uctlExtValue2.tbExtValueTitle4))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE3_UNIT_CHAR1_CR
                    ' Address 115 = 101 + 14.
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue3.ReadValueFromCtrl(Me.uctlExtValue3.tbUnitChar1))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE3_UNIT_CHAR2_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue3.ReadValueFromCtrl(Me.uctlExtValue3.tbUnitChar2))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE3_UNIT_CHAR3_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue3.ReadValueFromCtrl(Me.uctlExtValue3.tbUnitChar3))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE3_TITLE1_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue3.ReadValueFromCtrl(Me.uctlExtValue3.tbExtValueTitle1))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE3_TITLE2_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue3.ReadValueFromCtrl(Me.uctlExtValue3.tbExtValueTitle2))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE3_TITLE3_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue3.ReadValueFromCtrl(Me.uctlExtValue3.tbExtValueTitle3))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE3_TITLE4_CR
                    ' Address 121.
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue3.ReadValueFromCtrl(Me.uctlExtValue3.tbExtValueTitle4))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE4_UNIT_CHAR1_CR
                    ' Address 122 = 101 + 21.
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue4.ReadValueFromCtrl(Me.uctlExtValue4.tbUnitChar1))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE4_UNIT_CHAR2_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue4.ReadValueFromCtrl(Me.uctlExtValue4.tbUnitChar2))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE4_UNIT_CHAR3_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue4.ReadValueFromCtrl(Me.uctlExtValue4.tbUnitChar3))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE4_TITLE1_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue4.ReadValueFromCtrl(Me.uctlExtValue4.tbExtValueTitle1))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE4_TITLE2_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue4.ReadValueFromCtrl(Me.uctlExtValue4.tbExtValueTitle2))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE4_TITLE3_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue4.ReadValueFromCtrl(Me.uctlExtValue4.tbExtValueTitle3))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE4_TITLE4_CR
                    ' Address 128.
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue4.ReadValueFromCtrl(Me.uctlExtValue4.tbExtValueTitle4))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE5_UNIT_CHAR1_CR
                    ' Address 129 = 101 + 28.
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue5.ReadValueFromCtrl(Me.uctlExtValue5.tbUnitChar1))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE5_UNIT_CHAR2_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue5.ReadValueFromCtrl(Me.uctlExtValue5.tbUnitChar2))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE5_UNIT_CHAR3_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue5.ReadValueFromCtrl(Me.uctlExtValue5.tbUnitChar3))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE5_TITLE1_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue5.ReadValueFromCtrl(Me.uctlExtValue5.tbExtValueTitle1))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE5_TITLE2_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue5.ReadValueFromCtrl(Me.uctlExtValue5.tbExtValueTitle2))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE5_TITLE3_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue5.ReadValueFromCtrl(Me.uctlExtValue5.tbExtValueTitle3))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE5_TITLE4_CR
                    ' Address 135.
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue5.ReadValueFromCtrl(Me.uctlExtValue5.tbExtValueTitle4))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE6_UNIT_CHAR1_CR
                    ' Address 136 = 101 + 35.
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue6.ReadValueFromCtrl(Me.uctlExtValue6.tbUnitChar1))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE6_UNIT_CHAR2_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue6.ReadValueFromCtrl(Me.uctlExtValue6.tbUnitChar2))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE6_UNIT_CHAR3_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue6.ReadValueFromCtrl(Me.uctlExtValue6.tbUnitChar3))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE6_TITLE1_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue6.ReadValueFromCtrl(Me.uctlExtValue6.tbExtValueTitle1))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE6_TITLE2_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue6.ReadValueFromCtrl(Me.uctlExtValue6.tbExtValueTitle2))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE6_TITLE3_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue6.ReadValueFromCtrl(Me.uctlExtValue6.tbExtValueTitle3))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE6_TITLE4_CR
                    ' Address 142, the last word of this range. A 42-register read from 101 ends
                    ' here.
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue6.ReadValueFromCtrl(Me.uctlExtValue6.tbExtValueTitle4))
                Case T_ADDRESS_CONFIGREG.MB_OCCUPANCY_LOWERING_VALUE_CR
                    ' Address 143. The occupancy Cases assign without CUShort, like the LCD ones,
                    ' so the conversion rests on the type uctlOccupancy1.ReadValueFromCtrl
                    ' returns.
                    configVal(addr - startAddress) = Me.uctlOccupancy1.ReadValueFromCtrl(Me.uctlOccupancy1.nudOccupLoweringValue)
                Case T_ADDRESS_CONFIGREG.MB_OCCUPANCY_RESET_CR
                    ' Address 144.
                    configVal(addr - startAddress) = Me.uctlOccupancy1.ReadValueFromCtrl(Me.uctlOccupancy1.cbOccupReset)
                Case T_ADDRESS_CONFIGREG.MB_OCCUPANCY_USE_SETP_OFFS_CR
                    ' Address 145.
                    configVal(addr - startAddress) = Me.uctlOccupancy1.ReadValueFromCtrl(Me.uctlOccupancy1.cbUseSetpOffsAtUnoccupiedMode)
                Case T_ADDRESS_CONFIGREG.MB_OCCUPANCY_BYPASS_CR
                    ' Address 146, the last occupancy word.
                    configVal(addr - startAddress) = Me.uctlOccupancy1.ReadValueFromCtrl(Me.uctlOccupancy1.nudOccupBypass)
                Case T_ADDRESS_CONFIGREG.MB_FAN_COIL_LOWEST_STAGE_CR
                    ' Address 147. The fan coil Cases use CUShort again.
                    configVal(addr - startAddress) = CUShort(Me.uctlFanCoil1.ReadValueFromCtrl(Me.uctlFanCoil1.cbLowestFanStage))
                Case T_ADDRESS_CONFIGREG.MB_FAN_COIL_STAGES_CR
                    ' Address 148. cbFanStages here is the fan coil panel's control, not a
                    ' controller's cbFanStagesCtr.
                    configVal(addr - startAddress) = CUShort(Me.uctlFanCoil1.ReadValueFromCtrl(Me.uctlFanCoil1.cbFanStages))
                Case T_ADDRESS_CONFIGREG.MB_FAN_COIL_STAGE_RESET_CR
                    ' Address 149, the last fan coil word.
                    configVal(addr - startAddress) = CUShort(Me.uctlFanCoil1.ReadValueFromCtrl(Me.uctlFanCoil1.cbStageReset))
                Case T_ADDRESS_CONFIGREG.MB_CLIP_CR
                    ' Address 150. The clip and button Cases assign without CUShort, so the
                    ' conversion rests on the type uctlButtons1.ReadValueFromCtrl returns.
                    configVal(addr - startAddress) = Me.uctlButtons1.ReadValueFromCtrl(Me.uctlButtons1.cbClip)
                Case T_ADDRESS_CONFIGREG.MB_BUTTON1_CR
                    ' Address 151.
                    configVal(addr - startAddress) = Me.uctlButtons1.ReadValueFromCtrl(Me.uctlButtons1.cbButton1)
                Case T_ADDRESS_CONFIGREG.MB_BUTTON4_CR
                    ' Address 152. Button 4 directly follows button 1, because buttons 2 and 3
                    ' have no register and no Case.
                    configVal(addr - startAddress) = Me.uctlButtons1.ReadValueFromCtrl(Me.uctlButtons1.cbButton4)
                Case T_ADDRESS_CONFIGREG.MB_BUTTON5_CR
                    ' Address 153 = 148 + 5. From button 4 on, button k is read into address 148 +
                    ' k.
                    configVal(addr - startAddress) = Me.uctlButtons1.ReadValueFromCtrl(Me.uctlButtons1.cbButton5)
                Case T_ADDRESS_CONFIGREG.MB_BUTTON6_CR
                    configVal(addr - startAddress) = Me.uctlButtons1.ReadValueFromCtrl(Me.uctlButtons1.cbButton6)
                Case T_ADDRESS_CONFIGREG.MB_BUTTON7_CR
                    configVal(addr - startAddress) = Me.uctlButtons1.ReadValueFromCtrl(Me.uctlButtons1.cbButton7)
                Case T_ADDRESS_CONFIGREG.MB_BUTTON8_CR
                    configVal(addr - startAddress) = Me.uctlButtons1.ReadValueFromCtrl(Me.uctlButtons1.cbButton8)
                Case T_ADDRESS_CONFIGREG.MB_BUTTON9_CR
                    configVal(addr - startAddress) = Me.uctlButtons1.ReadValueFromCtrl(Me.uctlButtons1.cbButton9)
                Case T_ADDRESS_CONFIGREG.MB_BUTTON10_CR
                    ' Address 158 = 148 + 10.
                    configVal(addr - startAddress) = Me.uctlButtons1.ReadValueFromCtrl(Me.uctlButtons1.cbButton10)
                Case T_ADDRESS_CONFIGREG.MB_BUTTON11_CR
                    configVal(addr - startAddress) = Me.uctlButtons1.ReadValueFromCtrl(Me.uctlButtons1.cbButton11)
                Case T_ADDRESS_CONFIGREG.MB_BUTTON12_CR
                    configVal(addr - startAddress) = Me.uctlButtons1.ReadValueFromCtrl(Me.uctlButtons1.cbButton12)
                Case T_ADDRESS_CONFIGREG.MB_BUTTON13_CR
                    configVal(addr - startAddress) = Me.uctlButtons1.ReadValueFromCtrl(Me.uctlButtons1.cbButton13)
                Case T_ADDRESS_CONFIGREG.MB_BUTTON14_CR
                    configVal(addr - startAddress) = Me.uctlButtons1.ReadValueFromCtrl(Me.uctlButtons1.cbButton14)
                Case T_ADDRESS_CONFIGREG.MB_BUTTON15_CR
                    ' Address 163 = 148 + 15.
                    configVal(addr - startAddress) = Me.uctlButtons1.ReadValueFromCtrl(Me.uctlButtons1.cbButton15)
                Case T_ADDRESS_CONFIGREG.MB_BUTTON16_CR
                    configVal(addr - startAddress) = Me.uctlButtons1.ReadValueFromCtrl(Me.uctlButtons1.cbButton16)
                Case T_ADDRESS_CONFIGREG.MB_BUTTON17_CR
                    configVal(addr - startAddress) = Me.uctlButtons1.ReadValueFromCtrl(Me.uctlButtons1.cbButton17)
                Case T_ADDRESS_CONFIGREG.MB_BUTTON18_CR
                    configVal(addr - startAddress) = Me.uctlButtons1.ReadValueFromCtrl(Me.uctlButtons1.cbButton18)
                Case T_ADDRESS_CONFIGREG.MB_BUTTON19_CR
                    configVal(addr - startAddress) = Me.uctlButtons1.ReadValueFromCtrl(Me.uctlButtons1.cbButton19)
                Case T_ADDRESS_CONFIGREG.MB_BUTTON20_CR
                    ' Address 168 = 148 + 20.
                    configVal(addr - startAddress) = Me.uctlButtons1.ReadValueFromCtrl(Me.uctlButtons1.cbButton20)
                Case T_ADDRESS_CONFIGREG.MB_BUTTON21_CR
                    configVal(addr - startAddress) = Me.uctlButtons1.ReadValueFromCtrl(Me.uctlButtons1.cbButton21)
                Case T_ADDRESS_CONFIGREG.MB_BUTTON22_CR
                    configVal(addr - startAddress) = Me.uctlButtons1.ReadValueFromCtrl(Me.uctlButtons1.cbButton22)
                Case T_ADDRESS_CONFIGREG.MB_BUTTON23_CR
                    configVal(addr - startAddress) = Me.uctlButtons1.ReadValueFromCtrl(Me.uctlButtons1.cbButton23)
                Case T_ADDRESS_CONFIGREG.MB_BUTTON24_CR
                    configVal(addr - startAddress) = Me.uctlButtons1.ReadValueFromCtrl(Me.uctlButtons1.cbButton24)
                Case T_ADDRESS_CONFIGREG.MB_BUTTON25_CR
                    ' Address 173 = 148 + 25.
                    configVal(addr - startAddress) = Me.uctlButtons1.ReadValueFromCtrl(Me.uctlButtons1.cbButton25)
                Case T_ADDRESS_CONFIGREG.MB_BUTTON26_CR
                    configVal(addr - startAddress) = Me.uctlButtons1.ReadValueFromCtrl(Me.uctlButtons1.cbButton26)
                Case T_ADDRESS_CONFIGREG.MB_BUTTON27_CR
                    configVal(addr - startAddress) = Me.uctlButtons1.ReadValueFromCtrl(Me.uctlButtons1.cbButton27)
                Case T_ADDRESS_CONFIGREG.MB_BUTTON28_CR
                    configVal(addr - startAddress) = Me.uctlButtons1.ReadValueFromCtrl(Me.uctlButtons1.cbButton28)
                Case T_ADDRESS_CONFIGREG.MB_BUTTON29_CR
                    configVal(addr - startAddress) = Me.uctlButtons1.ReadValueFromCtrl(Me.uctlButtons1.cbButton29)
                Case T_ADDRESS_CONFIGREG.MB_BUTTON30_CR
                    configVal(addr - startAddress) = Me.uctlButtons1.ReadValueFromCtrl(Me.uctlButtons1.cbButton30)
                Case T_ADDRESS_CONFIGREG.MB_BUTTON31_CR
                    ' Address 179, the last button word. A 30-register read from 150 covers the
                    ' whole button panel.
                    configVal(addr - startAddress) = Me.uctlButtons1.ReadValueFromCtrl(Me.uctlButtons1.cbButton31)
                Case T_ADDRESS_CONFIGREG.MB_INPUT1_MODE_CR
                    ' Address 180. The input Cases use CUShort. Modes take 180 to 183.
                    configVal(addr - startAddress) = CUShort(Me.uctlInputs1.ReadValueFromCtrl(Me.uctlInputs1.cbInputMode1))
                Case T_ADDRESS_CONFIGREG.MB_INPUT2_MODE_CR
                    ' Address 181.
                    configVal(addr - startAddress) = CUShort(Me.uctlInputs1.ReadValueFromCtrl(Me.uctlInputs1.cbInputMode2))
                Case T_ADDRESS_CONFIGREG.MB_INPUT3_MODE_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlInputs1.ReadValueFromCtrl(Me.uctlInputs1.cbInputMode3))
                Case T_ADDRESS_CONFIGREG.MB_INPUT4_MODE_CR
                    ' Address 183, the mode of input 4.
                    configVal(addr - startAddress) = CUShort(Me.uctlInputs1.ReadValueFromCtrl(Me.uctlInputs1.cbInputMode4))
                Case T_ADDRESS_CONFIGREG.MB_INPUT1_FUNCTION_CR
                    ' Address 184. Functions take 184 to 187, each four above the mode of the same
                    ' input.
                    configVal(addr - startAddress) = CUShort(Me.uctlInputs1.ReadValueFromCtrl(Me.uctlInputs1.cbInputFunction1))
                Case T_ADDRESS_CONFIGREG.MB_INPUT2_FUNCTION_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlInputs1.ReadValueFromCtrl(Me.uctlInputs1.cbInputFunction2))
                Case T_ADDRESS_CONFIGREG.MB_INPUT3_FUNCTION_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlInputs1.ReadValueFromCtrl(Me.uctlInputs1.cbInputFunction3))
                Case T_ADDRESS_CONFIGREG.MB_INPUT4_FUNCTION_CR
                    ' Address 187, the last input word.
                    configVal(addr - startAddress) = CUShort(Me.uctlInputs1.ReadValueFromCtrl(Me.uctlInputs1.cbInputFunction4))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_BASE_SETPOINT_RESET_CR
                    ' Address 188. The controller panels use the same control names, so only the
                    ' 32-register range picks the panel: controller n starts at 188 + 32 × (n −
                    ' 1). ReadConfiguration(MB_CTR1_BASE_SETPOINT_RESET_CR, 32) returns exactly
                    ' controller 1.
                    configVal(addr - startAddress) = CUShort(Me.uctlController1.ReadValueFromCtrl(Me.uctlController1.nudBaseSetpointReset))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_LOWERING_STANDBY_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController1.ReadValueFromCtrl(Me.uctlController1.nudLoweringStandby))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_LOWERING_UNOCCUP_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController1.ReadValueFromCtrl(Me.uctlController1.nudLoweringUnoccup))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_DEAD_BAND_CR
                    ' Address 191, offset 3 of controller 1.
                    configVal(addr - startAddress) = CUShort(Me.uctlController1.ReadValueFromCtrl(Me.uctlController1.nudDeadBand))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_ANTI_FREEZE_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController1.ReadValueFromCtrl(Me.uctlController1.nudAntiFreeze))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_CONTROLLER_MODE_CR
                    ' Address 193, offset 5.
                    configVal(addr - startAddress) = CUShort(Me.uctlController1.ReadValueFromCtrl(Me.uctlController1.cbControllerMode))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_OCCUP_SELECTION_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController1.ReadValueFromCtrl(Me.uctlController1.cbOccupSelection))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_VALUE_SELECTION_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController1.ReadValueFromCtrl(Me.uctlController1.cbValueSelection))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_SETPOINT_SELECTION_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController1.ReadValueFromCtrl(Me.uctlController1.cbSetpointSelection))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_HOLD_OFF_SELECTION_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController1.ReadValueFromCtrl(Me.uctlController1.cbHoldOffSelection))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_PWM_CYCLE_CR
                    ' Address 198, offset 10.
                    configVal(addr - startAddress) = CUShort(Me.uctlController1.ReadValueFromCtrl(Me.uctlController1.nudPWMCycle))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_LOWERING_DELAY_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController1.ReadValueFromCtrl(Me.uctlController1.nudLoweringDelay))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_MIN_ON_TIME_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController1.ReadValueFromCtrl(Me.uctlController1.nudMinOnTime))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_MIN_MAX_MODE_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController1.ReadValueFromCtrl(Me.uctlController1.cbMinMaxMode))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_SYMBOL_HEAT_COOL_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController1.ReadValueFromCtrl(Me.uctlController1.cbSymbolHeatCool))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_SHOW_DEWPOINT_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController1.ReadValueFromCtrl(Me.uctlController1.cbShowDewpoint))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_FAN_STAGES_CR
                    ' Address 204, offset 16, read from cbFanStagesCtr of controller 1.
                    configVal(addr - startAddress) = CUShort(Me.uctlController1.ReadValueFromCtrl(Me.uctlController1.cbFanStagesCtr))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_FAN_IS_MAIN_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController1.ReadValueFromCtrl(Me.uctlController1.cbFanIsMain))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_XP_HEAT_CR
                    ' Address 206, offset 18, the first heating word. Heating takes offsets 18 to
                    ' 24.
                    configVal(addr - startAddress) = CUShort(Me.uctlController1.ReadValueFromCtrl(Me.uctlController1.nudXpHeat))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_TN_HEAT_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController1.ReadValueFromCtrl(Me.uctlController1.nudTnHeat))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_Y_MIN_HEAT_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController1.ReadValueFromCtrl(Me.uctlController1.nudYMinHeat))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_Y_MAX_HEAT_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController1.ReadValueFromCtrl(Me.uctlController1.nudYMaxHeat))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_FAN_STAGE1_HEAT_CR
                    ' Address 210, fan stage 1 of heating for controller 1.
                    configVal(addr - startAddress) = CUShort(Me.uctlController1.ReadValueFromCtrl(Me.uctlController1.nudFanStage1Heat))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_FAN_STAGE2_HEAT_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController1.ReadValueFromCtrl(Me.uctlController1.nudFanStage2Heat))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_FAN_STAGE3_HEAT_CR
                    ' Address 212, the last heating word.
                    configVal(addr - startAddress) = CUShort(Me.uctlController1.ReadValueFromCtrl(Me.uctlController1.nudFanStage3Heat))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_XP_COOL_CR
                    ' Address 213, offset 25, the first cooling word. Cooling takes offsets 25 to
                    ' 31 in the same field order as heating.
                    configVal(addr - startAddress) = CUShort(Me.uctlController1.ReadValueFromCtrl(Me.uctlController1.nudXpCool))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_TN_COOL_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController1.ReadValueFromCtrl(Me.uctlController1.nudTnCool))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_Y_MIN_COOL_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController1.ReadValueFromCtrl(Me.uctlController1.nudYMinCool))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_Y_MAX_COOL_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController1.ReadValueFromCtrl(Me.uctlController1.nudYMaxCool))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_FAN_STAGE1_COOL_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController1.ReadValueFromCtrl(Me.uctlController1.nudFanStage1Cool))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_FAN_STAGE2_COOL_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController1.ReadValueFromCtrl(Me.uctlController1.nudFanStage2Cool))
                Case T_ADDRESS_CONFIGREG.MB_CTR1_FAN_STAGE3_COOL_CR
                    ' Address 219 = 188 + 31, the last word from uctlController1 and configVal(31)
                    ' for a read from 188.
                    configVal(addr - startAddress) = CUShort(Me.uctlController1.ReadValueFromCtrl(Me.uctlController1.nudFanStage3Cool))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_BASE_SETPOINT_RESET_CR
                    ' Address 220 = 188 + 32.
                    configVal(addr - startAddress) = CUShort(Me.uctlController2.ReadValueFromCtrl(Me.uctlController2.nudBaseSetpointReset))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_LOWERING_STANDBY_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController2.ReadValueFromCtrl(Me.uctlController2.nudLoweringStandby))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_LOWERING_UNOCCUP_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController2.ReadValueFromCtrl(Me.uctlController2.nudLoweringUnoccup))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_DEAD_BAND_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController2.ReadValueFromCtrl(Me.uctlController2.nudDeadBand))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_ANTI_FREEZE_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController2.ReadValueFromCtrl(Me.uctlController2.nudAntiFreeze))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_CONTROLLER_MODE_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController2.ReadValueFromCtrl(Me.uctlController2.cbControllerMode))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_OCCUP_SELECTION_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController2.ReadValueFromCtrl(Me.uctlController2.cbOccupSelection))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_VALUE_SELECTION_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController2.ReadValueFromCtrl(Me.uctlController2.cbValueSelection))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_SETPOINT_SELECTION_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController2.ReadValueFromCtrl(Me.uctlController2.cbSetpointSelection))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_HOLD_OFF_SELECTION_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController2.ReadValueFromCtrl(Me.uctlController2.cbHoldOffSelection))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_PWM_CYCLE_CR
                    ' Address 230 = 220 + 10.
                    configVal(addr - startAddress) = CUShort(Me.uctlController2.ReadValueFromCtrl(Me.uctlController2.nudPWMCycle))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_LOWERING_DELAY_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController2.ReadValueFromCtrl(Me.uctlController2.nudLoweringDelay))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_MIN_ON_TIME_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController2.ReadValueFromCtrl(Me.uctlController2.nudMinOnTime))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_MIN_MAX_MODE_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController2.ReadValueFromCtrl(Me.uctlController2.cbMinMaxMode))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_SYMBOL_HEAT_COOL_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController2.ReadValueFromCtrl(Me.uctlController2.cbSymbolHeatCool))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_SHOW_DEWPOINT_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController2.ReadValueFromCtrl(Me.uctlController2.cbShowDewpoint))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_FAN_STAGES_CR
                    ' Address 236 = 220 + 16.
                    configVal(addr - startAddress) = CUShort(Me.uctlController2.ReadValueFromCtrl(Me.uctlController2.cbFanStagesCtr))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_FAN_IS_MAIN_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController2.ReadValueFromCtrl(Me.uctlController2.cbFanIsMain))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_XP_HEAT_CR
                    ' Address 238 = 220 + 18.
                    configVal(addr - startAddress) = CUShort(Me.uctlController2.ReadValueFromCtrl(Me.uctlController2.nudXpHeat))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_TN_HEAT_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController2.ReadValueFromCtrl(Me.uctlController2.nudTnHeat))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_Y_MIN_HEAT_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController2.ReadValueFromCtrl(Me.uctlController2.nudYMinHeat))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_Y_MAX_HEAT_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController2.ReadValueFromCtrl(Me.uctlController2.nudYMaxHeat))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_FAN_STAGE1_HEAT_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController2.ReadValueFromCtrl(Me.uctlController2.nudFanStage1Heat))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_FAN_STAGE2_HEAT_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController2.ReadValueFromCtrl(Me.uctlController2.nudFanStage2Heat))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_FAN_STAGE3_HEAT_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController2.ReadValueFromCtrl(Me.uctlController2.nudFanStage3Heat))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_XP_COOL_CR
                    ' Address 245 = 220 + 25.
                    configVal(addr - startAddress) = CUShort(Me.uctlController2.ReadValueFromCtrl(Me.uctlController2.nudXpCool))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_TN_COOL_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController2.ReadValueFromCtrl(Me.uctlController2.nudTnCool))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_Y_MIN_COOL_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController2.ReadValueFromCtrl(Me.uctlController2.nudYMinCool))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_Y_MAX_COOL_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController2.ReadValueFromCtrl(Me.uctlController2.nudYMaxCool))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_FAN_STAGE1_COOL_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController2.ReadValueFromCtrl(Me.uctlController2.nudFanStage1Cool))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_FAN_STAGE2_COOL_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController2.ReadValueFromCtrl(Me.uctlController2.nudFanStage2Cool))
                Case T_ADDRESS_CONFIGREG.MB_CTR2_FAN_STAGE3_COOL_CR
                    ' Address 251, the last word from uctlController2.
                    configVal(addr - startAddress) = CUShort(Me.uctlController2.ReadValueFromCtrl(Me.uctlController2.nudFanStage3Cool))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_BASE_SETPOINT_RESET_CR
                    ' Address 252 = 188 + 64.
                    configVal(addr - startAddress) = CUShort(Me.uctlController3.ReadValueFromCtrl(Me.uctlController3.nudBaseSetpointReset))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_LOWERING_STANDBY_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController3.ReadValueFromCtrl(Me.uctlController3.nudLoweringStandby))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_LOWERING_UNOCCUP_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController3.ReadValueFromCtrl(Me.uctlController3.nudLoweringUnoccup))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_DEAD_BAND_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController3.ReadValueFromCtrl(Me.uctlController3.nudDeadBand))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_ANTI_FREEZE_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController3.ReadValueFromCtrl(Me.uctlController3.nudAntiFreeze))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_CONTROLLER_MODE_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController3.ReadValueFromCtrl(Me.uctlController3.cbControllerMode))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_OCCUP_SELECTION_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController3.ReadValueFromCtrl(Me.uctlController3.cbOccupSelection))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_VALUE_SELECTION_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController3.ReadValueFromCtrl(Me.uctlController3.cbValueSelection))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_SETPOINT_SELECTION_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController3.ReadValueFromCtrl(Me.uctlController3.cbSetpointSelection))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_HOLD_OFF_SELECTION_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController3.ReadValueFromCtrl(Me.uctlController3.cbHoldOffSelection))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_PWM_CYCLE_CR
                    ' Address 262 = 252 + 10.
                    configVal(addr - startAddress) = CUShort(Me.uctlController3.ReadValueFromCtrl(Me.uctlController3.nudPWMCycle))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_LOWERING_DELAY_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController3.ReadValueFromCtrl(Me.uctlController3.nudLoweringDelay))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_MIN_ON_TIME_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController3.ReadValueFromCtrl(Me.uctlController3.nudMinOnTime))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_MIN_MAX_MODE_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController3.ReadValueFromCtrl(Me.uctlController3.cbMinMaxMode))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_SYMBOL_HEAT_COOL_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController3.ReadValueFromCtrl(Me.uctlController3.cbSymbolHeatCool))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_SHOW_DEWPOINT_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController3.ReadValueFromCtrl(Me.uctlController3.cbShowDewpoint))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_FAN_STAGES_CR
                    ' Address 268 = 252 + 16.
                    configVal(addr - startAddress) = CUShort(Me.uctlController3.ReadValueFromCtrl(Me.uctlController3.cbFanStagesCtr))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_FAN_IS_MAIN_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController3.ReadValueFromCtrl(Me.uctlController3.cbFanIsMain))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_XP_HEAT_CR
                    ' Address 270 = 252 + 18.
                    configVal(addr - startAddress) = CUShort(Me.uctlController3.ReadValueFromCtrl(Me.uctlController3.nudXpHeat))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_TN_HEAT_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController3.ReadValueFromCtrl(Me.uctlController3.nudTnHeat))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_Y_MIN_HEAT_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController3.ReadValueFromCtrl(Me.uctlController3.nudYMinHeat))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_Y_MAX_HEAT_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController3.ReadValueFromCtrl(Me.uctlController3.nudYMaxHeat))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_FAN_STAGE1_HEAT_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController3.ReadValueFromCtrl(Me.uctlController3.nudFanStage1Heat))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_FAN_STAGE2_HEAT_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController3.ReadValueFromCtrl(Me.uctlController3.nudFanStage2Heat))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_FAN_STAGE3_HEAT_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController3.ReadValueFromCtrl(Me.uctlController3.nudFanStage3Heat))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_XP_COOL_CR
                    ' Address 277 = 252 + 25.
                    configVal(addr - startAddress) = CUShort(Me.uctlController3.ReadValueFromCtrl(Me.uctlController3.nudXpCool))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_TN_COOL_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController3.ReadValueFromCtrl(Me.uctlController3.nudTnCool))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_Y_MIN_COOL_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController3.ReadValueFromCtrl(Me.uctlController3.nudYMinCool))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_Y_MAX_COOL_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController3.ReadValueFromCtrl(Me.uctlController3.nudYMaxCool))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_FAN_STAGE1_COOL_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController3.ReadValueFromCtrl(Me.uctlController3.nudFanStage1Cool))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_FAN_STAGE2_COOL_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController3.ReadValueFromCtrl(Me.uctlController3.nudFanStage2Cool))
                Case T_ADDRESS_CONFIGREG.MB_CTR3_FAN_STAGE3_COOL_CR
                    ' Address 283, the last word from uctlController3.
                    configVal(addr - startAddress) = CUShort(Me.uctlController3.ReadValueFromCtrl(Me.uctlController3.nudFanStage3Cool))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_BASE_SETPOINT_RESET_CR
                    ' Address 284 = 188 + 96.
                    configVal(addr - startAddress) = CUShort(Me.uctlController4.ReadValueFromCtrl(Me.uctlController4.nudBaseSetpointReset))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_LOWERING_STANDBY_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController4.ReadValueFromCtrl(Me.uctlController4.nudLoweringStandby))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_LOWERING_UNOCCUP_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController4.ReadValueFromCtrl(Me.uctlController4.nudLoweringUnoccup))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_DEAD_BAND_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController4.ReadValueFromCtrl(Me.uctlController4.nudDeadBand))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_ANTI_FREEZE_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController4.ReadValueFromCtrl(Me.uctlController4.nudAntiFreeze))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_CONTROLLER_MODE_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController4.ReadValueFromCtrl(Me.uctlController4.cbControllerMode))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_OCCUP_SELECTION_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController4.ReadValueFromCtrl(Me.uctlController4.cbOccupSelection))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_VALUE_SELECTION_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController4.ReadValueFromCtrl(Me.uctlController4.cbValueSelection))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_SETPOINT_SELECTION_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController4.ReadValueFromCtrl(Me.uctlController4.cbSetpointSelection))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_HOLD_OFF_SELECTION_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController4.ReadValueFromCtrl(Me.uctlController4.cbHoldOffSelection))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_PWM_CYCLE_CR
                    ' Address 294 = 284 + 10.
                    configVal(addr - startAddress) = CUShort(Me.uctlController4.ReadValueFromCtrl(Me.uctlController4.nudPWMCycle))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_LOWERING_DELAY_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController4.ReadValueFromCtrl(Me.uctlController4.nudLoweringDelay))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_MIN_ON_TIME_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController4.ReadValueFromCtrl(Me.uctlController4.nudMinOnTime))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_MIN_MAX_MODE_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController4.ReadValueFromCtrl(Me.uctlController4.cbMinMaxMode))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_SYMBOL_HEAT_COOL_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController4.ReadValueFromCtrl(Me.uctlController4.cbSymbolHeatCool))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_SHOW_DEWPOINT_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController4.ReadValueFromCtrl(Me.uctlController4.cbShowDewpoint))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_FAN_STAGES_CR
                    ' Address 300 = 284 + 16.
                    configVal(addr - startAddress) = CUShort(Me.uctlController4.ReadValueFromCtrl(Me.uctlController4.cbFanStagesCtr))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_FAN_IS_MAIN_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController4.ReadValueFromCtrl(Me.uctlController4.cbFanIsMain))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_XP_HEAT_CR
                    ' Address 302 = 284 + 18.
                    configVal(addr - startAddress) = CUShort(Me.uctlController4.ReadValueFromCtrl(Me.uctlController4.nudXpHeat))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_TN_HEAT_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController4.ReadValueFromCtrl(Me.uctlController4.nudTnHeat))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_Y_MIN_HEAT_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController4.ReadValueFromCtrl(Me.uctlController4.nudYMinHeat))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_Y_MAX_HEAT_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController4.ReadValueFromCtrl(Me.uctlController4.nudYMaxHeat))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_FAN_STAGE1_HEAT_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController4.ReadValueFromCtrl(Me.uctlController4.nudFanStage1Heat))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_FAN_STAGE2_HEAT_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController4.ReadValueFromCtrl(Me.uctlController4.nudFanStage2Heat))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_FAN_STAGE3_HEAT_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController4.ReadValueFromCtrl(Me.uctlController4.nudFanStage3Heat))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_XP_COOL_CR
                    ' Address 309 = 284 + 25.
                    configVal(addr - startAddress) = CUShort(Me.uctlController4.ReadValueFromCtrl(Me.uctlController4.nudXpCool))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_TN_COOL_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController4.ReadValueFromCtrl(Me.uctlController4.nudTnCool))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_Y_MIN_COOL_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController4.ReadValueFromCtrl(Me.uctlController4.nudYMinCool))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_Y_MAX_COOL_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController4.ReadValueFromCtrl(Me.uctlController4.nudYMaxCool))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_FAN_STAGE1_COOL_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController4.ReadValueFromCtrl(Me.uctlController4.nudFanStage1Cool))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_FAN_STAGE2_COOL_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController4.ReadValueFromCtrl(Me.uctlController4.nudFanStage2Cool))
                Case T_ADDRESS_CONFIGREG.MB_CTR4_FAN_STAGE3_COOL_CR
                    ' Address 315, the last word from uctlController4.
                    configVal(addr - startAddress) = CUShort(Me.uctlController4.ReadValueFromCtrl(Me.uctlController4.nudFanStage3Cool))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_BASE_SETPOINT_RESET_CR
                    ' Address 316 = 188 + 128.
                    configVal(addr - startAddress) = CUShort(Me.uctlController5.ReadValueFromCtrl(Me.uctlController5.nudBaseSetpointReset))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_LOWERING_STANDBY_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController5.ReadValueFromCtrl(Me.uctlController5.nudLoweringStandby))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_LOWERING_UNOCCUP_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController5.ReadValueFromCtrl(Me.uctlController5.nudLoweringUnoccup))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_DEAD_BAND_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController5.ReadValueFromCtrl(Me.uctlController5.nudDeadBand))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_ANTI_FREEZE_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController5.ReadValueFromCtrl(Me.uctlController5.nudAntiFreeze))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_CONTROLLER_MODE_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController5.ReadValueFromCtrl(Me.uctlController5.cbControllerMode))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_OCCUP_SELECTION_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController5.ReadValueFromCtrl(Me.uctlController5.cbOccupSelection))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_VALUE_SELECTION_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController5.ReadValueFromCtrl(Me.uctlController5.cbValueSelection))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_SETPOINT_SELECTION_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController5.ReadValueFromCtrl(Me.uctlController5.cbSetpointSelection))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_HOLD_OFF_SELECTION_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController5.ReadValueFromCtrl(Me.uctlController5.cbHoldOffSelection))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_PWM_CYCLE_CR
                    ' Address 326 = 316 + 10.
                    configVal(addr - startAddress) = CUShort(Me.uctlController5.ReadValueFromCtrl(Me.uctlController5.nudPWMCycle))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_LOWERING_DELAY_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController5.ReadValueFromCtrl(Me.uctlController5.nudLoweringDelay))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_MIN_ON_TIME_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController5.ReadValueFromCtrl(Me.uctlController5.nudMinOnTime))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_MIN_MAX_MODE_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController5.ReadValueFromCtrl(Me.uctlController5.cbMinMaxMode))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_SYMBOL_HEAT_COOL_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController5.ReadValueFromCtrl(Me.uctlController5.cbSymbolHeatCool))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_SHOW_DEWPOINT_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController5.ReadValueFromCtrl(Me.uctlController5.cbShowDewpoint))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_FAN_STAGES_CR
                    ' Address 332 = 316 + 16.
                    configVal(addr - startAddress) = CUShort(Me.uctlController5.ReadValueFromCtrl(Me.uctlController5.cbFanStagesCtr))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_FAN_IS_MAIN_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController5.ReadValueFromCtrl(Me.uctlController5.cbFanIsMain))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_XP_HEAT_CR
                    ' Address 334 = 316 + 18.
                    configVal(addr - startAddress) = CUShort(Me.uctlController5.ReadValueFromCtrl(Me.uctlController5.nudXpHeat))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_TN_HEAT_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController5.ReadValueFromCtrl(Me.uctlController5.nudTnHeat))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_Y_MIN_HEAT_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController5.ReadValueFromCtrl(Me.uctlController5.nudYMinHeat))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_Y_MAX_HEAT_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController5.ReadValueFromCtrl(Me.uctlController5.nudYMaxHeat))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_FAN_STAGE1_HEAT_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController5.ReadValueFromCtrl(Me.uctlController5.nudFanStage1Heat))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_FAN_STAGE2_HEAT_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController5.ReadValueFromCtrl(Me.uctlController5.nudFanStage2Heat))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_FAN_STAGE3_HEAT_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController5.ReadValueFromCtrl(Me.uctlController5.nudFanStage3Heat))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_XP_COOL_CR
                    ' Address 341 = 316 + 25.
                    configVal(addr - startAddress) = CUShort(Me.uctlController5.ReadValueFromCtrl(Me.uctlController5.nudXpCool))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_TN_COOL_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController5.ReadValueFromCtrl(Me.uctlController5.nudTnCool))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_Y_MIN_COOL_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController5.ReadValueFromCtrl(Me.uctlController5.nudYMinCool))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_Y_MAX_COOL_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController5.ReadValueFromCtrl(Me.uctlController5.nudYMaxCool))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_FAN_STAGE1_COOL_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController5.ReadValueFromCtrl(Me.uctlController5.nudFanStage1Cool))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_FAN_STAGE2_COOL_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController5.ReadValueFromCtrl(Me.uctlController5.nudFanStage2Cool))
                Case T_ADDRESS_CONFIGREG.MB_CTR5_FAN_STAGE3_COOL_CR
                    ' Address 347, the last word from uctlController5.
                    configVal(addr - startAddress) = CUShort(Me.uctlController5.ReadValueFromCtrl(Me.uctlController5.nudFanStage3Cool))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_BASE_SETPOINT_RESET_CR
                    ' Address 348 = 188 + 160.
                    configVal(addr - startAddress) = CUShort(Me.uctlController6.ReadValueFromCtrl(Me.uctlController6.nudBaseSetpointReset))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_LOWERING_STANDBY_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController6.ReadValueFromCtrl(Me.uctlController6.nudLoweringStandby))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_LOWERING_UNOCCUP_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController6.ReadValueFromCtrl(Me.uctlController6.nudLoweringUnoccup))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_DEAD_BAND_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController6.ReadValueFromCtrl(Me.uctlController6.nudDeadBand))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_ANTI_FREEZE_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController6.ReadValueFromCtrl(Me.uctlController6.nudAntiFreeze))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_CONTROLLER_MODE_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController6.ReadValueFromCtrl(Me.uctlController6.cbControllerMode))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_OCCUP_SELECTION_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController6.ReadValueFromCtrl(Me.uctlController6.cbOccupSelection))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_VALUE_SELECTION_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController6.ReadValueFromCtrl(Me.uctlController6.cbValueSelection))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_SETPOINT_SELECTION_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController6.ReadValueFromCtrl(Me.uctlController6.cbSetpointSelection))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_HOLD_OFF_SELECTION_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController6.ReadValueFromCtrl(Me.uctlController6.cbHoldOffSelection))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_PWM_CYCLE_CR
                    ' Address 358 = 348 + 10.
                    configVal(addr - startAddress) = CUShort(Me.uctlController6.ReadValueFromCtrl(Me.uctlController6.nudPWMCycle))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_LOWERING_DELAY_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController6.ReadValueFromCtrl(Me.uctlController6.nudLoweringDelay))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_MIN_ON_TIME_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController6.ReadValueFromCtrl(Me.uctlController6.nudMinOnTime))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_MIN_MAX_MODE_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController6.ReadValueFromCtrl(Me.uctlController6.cbMinMaxMode))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_SYMBOL_HEAT_COOL_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController6.ReadValueFromCtrl(Me.uctlController6.cbSymbolHeatCool))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_SHOW_DEWPOINT_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController6.ReadValueFromCtrl(Me.uctlController6.cbShowDewpoint))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_FAN_STAGES_CR
                    ' Address 364 = 348 + 16.
                    configVal(addr - startAddress) = CUShort(Me.uctlController6.ReadValueFromCtrl(Me.uctlController6.cbFanStagesCtr))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_FAN_IS_MAIN_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController6.ReadValueFromCtrl(Me.uctlController6.cbFanIsMain))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_XP_HEAT_CR
                    ' Address 366 = 348 + 18.
                    configVal(addr - startAddress) = CUShort(Me.uctlController6.ReadValueFromCtrl(Me.uctlController6.nudXpHeat))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_TN_HEAT_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController6.ReadValueFromCtrl(Me.uctlController6.nudTnHeat))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_Y_MIN_HEAT_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController6.ReadValueFromCtrl(Me.uctlController6.nudYMinHeat))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_Y_MAX_HEAT_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController6.ReadValueFromCtrl(Me.uctlController6.nudYMaxHeat))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_FAN_STAGE1_HEAT_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController6.ReadValueFromCtrl(Me.uctlController6.nudFanStage1Heat))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_FAN_STAGE2_HEAT_CR
                    ' Address 371 = 348 + 23. A read that stops here leaves out stage 3 of heating
                    ' and the whole cooling group of controller 6.
                    configVal(addr - startAddress) = CUShort(Me.uctlController6.ReadValueFromCtrl(Me.uctlController6.nudFanStage2Heat))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_FAN_STAGE3_HEAT_CR
                    ' Address 372. This Case and the seven after it, up to 379, fill entries only
                    ' when the requested range reaches past 371.
                    configVal(addr - startAddress) = CUShort(Me.uctlController6.ReadValueFromCtrl(Me.uctlController6.nudFanStage3Heat))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_XP_COOL_CR
                    ' Address 373 = 348 + 25, the first cooling word of controller 6.
                    configVal(addr - startAddress) = CUShort(Me.uctlController6.ReadValueFromCtrl(Me.uctlController6.nudXpCool))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_TN_COOL_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController6.ReadValueFromCtrl(Me.uctlController6.nudTnCool))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_Y_MIN_COOL_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController6.ReadValueFromCtrl(Me.uctlController6.nudYMinCool))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_Y_MAX_COOL_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController6.ReadValueFromCtrl(Me.uctlController6.nudYMaxCool))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_FAN_STAGE1_COOL_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController6.ReadValueFromCtrl(Me.uctlController6.nudFanStage1Cool))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_FAN_STAGE2_COOL_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlController6.ReadValueFromCtrl(Me.uctlController6.nudFanStage2Cool))
                Case T_ADDRESS_CONFIGREG.MB_CTR6_FAN_STAGE3_COOL_CR
                    ' Address 379 = 348 + 31, the last controller word.
                    configVal(addr - startAddress) = CUShort(Me.uctlController6.ReadValueFromCtrl(Me.uctlController6.nudFanStage3Cool))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE1_TITLE5_CR
                    ' Address 380. Title characters 5 to 14 of external value 1 are read into 380
                    ' to 389, from the same uctlExtValue1 panel that supplies characters 1 to 4 at
                    ' 104 to 107.
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue1.ReadValueFromCtrl(Me.uctlExtValue1.tbExtValueTitle5))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE1_TITLE6_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue1.ReadValueFromCtrl(Me.uctlExtValue1.tbExtValueTitle6))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE1_TITLE7_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue1.ReadValueFromCtrl(Me.uctlExtValue1.tbExtValueTitle7))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE1_TITLE8_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue1.ReadValueFromCtrl(Me.uctlExtValue1.tbExtValueTitle8))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE1_TITLE9_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue1.ReadValueFromCtrl(Me.uctlExtValue1.tbExtValueTitle9))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE1_TITLE10_CR
                    ' Address 385, title character 10 of external value 1.
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue1.ReadValueFromCtrl(Me.uctlExtValue1.tbExtValueTitle10))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE1_TITLE11_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue1.ReadValueFromCtrl(Me.uctlExtValue1.tbExtValueTitle11))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE1_TITLE12_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue1.ReadValueFromCtrl(Me.uctlExtValue1.tbExtValueTitle12))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE1_TITLE13_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue1.ReadValueFromCtrl(Me.uctlExtValue1.tbExtValueTitle13))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE1_TITLE14_CR
                    ' Address 389, title character 14 of external value 1.
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue1.ReadValueFromCtrl(Me.uctlExtValue1.tbExtValueTitle14))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE2_TITLE5_CR
                    ' Address 390 = 380 + 10.
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue2.ReadValueFromCtrl(Me.uctlExtValue2.tbExtValueTitle5))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE2_TITLE6_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue2.ReadValueFromCtrl(Me.uctlExtValue2.tbExtValueTitle6))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE2_TITLE7_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue2.ReadValueFromCtrl(Me.uctlExtValue2.tbExtValueTitle7))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE2_TITLE8_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue2.ReadValueFromCtrl(Me.uctlExtValue2.tbExtValueTitle8))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE2_TITLE9_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue2.ReadValueFromCtrl(Me.uctlExtValue2.tbExtValueTitle9))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE2_TITLE10_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue2.ReadValueFromCtrl(Me.uctlExtValue2.tbExtValueTitle10))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE2_TITLE11_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue2.ReadValueFromCtrl(Me.uctlExtValue2.tbExtValueTitle11))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE2_TITLE12_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue2.ReadValueFromCtrl(Me.uctlExtValue2.tbExtValueTitle12))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE2_TITLE13_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue2.ReadValueFromCtrl(Me.uctlExtValue2.tbExtValueTitle13))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE2_TITLE14_CR
                    ' Address 399.
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue2.ReadValueFromCtrl(Me.uctlExtValue2.tbExtValueTitle14))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE3_TITLE5_CR
                    ' Address 400 = 380 + 20.
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue3.ReadValueFromCtrl(Me.uctlExtValue3.tbExtValueTitle5))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE3_TITLE6_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue3.ReadValueFromCtrl(Me.uctlExtValue3.tbExtValueTitle6))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE3_TITLE7_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue3.ReadValueFromCtrl(Me.uctlExtValue3.tbExtValueTitle7))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE3_TITLE8_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue3.ReadValueFromCtrl(Me.uctlExtValue3.tbExtValueTitle8))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE3_TITLE9_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue3.ReadValueFromCtrl(Me.uctlExtValue3.tbExtValueTitle9))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE3_TITLE10_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue3.ReadValueFromCtrl(Me.uctlExtValue3.tbExtValueTitle10))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE3_TITLE11_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue3.ReadValueFromCtrl(Me.uctlExtValue3.tbExtValueTitle11))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE3_TITLE12_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue3.ReadValueFromCtrl(Me.uctlExtValue3.tbExtValueTitle12))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE3_TITLE13_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue3.ReadValueFromCtrl(Me.uctlExtValue3.tbExtValueTitle13))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE3_TITLE14_CR
                    ' Address 409.
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue3.ReadValueFromCtrl(Me.uctlExtValue3.tbExtValueTitle14))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE4_TITLE5_CR
                    ' Address 410 = 380 + 30.
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue4.ReadValueFromCtrl(Me.uctlExtValue4.tbExtValueTitle5))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE4_TITLE6_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue4.ReadValueFromCtrl(Me.uctlExtValue4.tbExtValueTitle6))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE4_TITLE7_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue4.ReadValueFromCtrl(Me.uctlExtValue4.tbExtValueTitle7))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE4_TITLE8_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue4.ReadValueFromCtrl(Me.uctlExtValue4.tbExtValueTitle8))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE4_TITLE9_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue4.ReadValueFromCtrl(Me.uctlExtValue4.tbExtValueTitle9))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE4_TITLE10_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue4.ReadValueFromCtrl(Me.uctlExtValue4.tbExtValueTitle10))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE4_TITLE11_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue4.ReadValueFromCtrl(Me.uctlExtValue4.tbExtValueTitle11))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE4_TITLE12_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue4.ReadValueFromCtrl(Me.uctlExtValue4.tbExtValueTitle12))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE4_TITLE13_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue4.ReadValueFromCtrl(Me.uctlExtValue4.tbExtValueTitle13))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE4_TITLE14_CR
                    ' Address 419.
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue4.ReadValueFromCtrl(Me.uctlExtValue4.tbExtValueTitle14))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE5_TITLE5_CR
                    ' Address 420 = 380 + 40.
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue5.ReadValueFromCtrl(Me.uctlExtValue5.tbExtValueTitle5))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE5_TITLE6_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue5.ReadValueFromCtrl(Me.uctlExtValue5.tbExtValueTitle6))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE5_TITLE7_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue5.ReadValueFromCtrl(Me.uctlExtValue5.tbExtValueTitle7))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE5_TITLE8_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue5.ReadValueFromCtrl(Me.uctlExtValue5.tbExtValueTitle8))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE5_TITLE9_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue5.ReadValueFromCtrl(Me.uctlExtValue5.tbExtValueTitle9))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE5_TITLE10_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue5.ReadValueFromCtrl(Me.uctlExtValue5.tbExtValueTitle10))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE5_TITLE11_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue5.ReadValueFromCtrl(Me.uctlExtValue5.tbExtValueTitle11))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE5_TITLE12_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue5.ReadValueFromCtrl(Me.uctlExtValue5.tbExtValueTitle12))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE5_TITLE13_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue5.ReadValueFromCtrl(Me.uctlExtValue5.tbExtValueTitle13))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE5_TITLE14_CR
                    ' Address 429.
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue5.ReadValueFromCtrl(Me.uctlExtValue5.tbExtValueTitle14))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE6_TITLE5_CR
                    ' Address 430 = 380 + 50.
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue6.ReadValueFromCtrl(Me.uctlExtValue6.tbExtValueTitle5))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE6_TITLE6_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue6.ReadValueFromCtrl(Me.uctlExtValue6.tbExtValueTitle6))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE6_TITLE7_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue6.ReadValueFromCtrl(Me.uctlExtValue6.tbExtValueTitle7))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE6_TITLE8_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue6.ReadValueFromCtrl(Me.uctlExtValue6.tbExtValueTitle8))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE6_TITLE9_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue6.ReadValueFromCtrl(Me.uctlExtValue6.tbExtValueTitle9))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE6_TITLE10_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue6.ReadValueFromCtrl(Me.uctlExtValue6.tbExtValueTitle10))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE6_TITLE11_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue6.ReadValueFromCtrl(Me.uctlExtValue6.tbExtValueTitle11))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE6_TITLE12_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue6.ReadValueFromCtrl(Me.uctlExtValue6.tbExtValueTitle12))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE6_TITLE13_CR
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue6.ReadValueFromCtrl(Me.uctlExtValue6.tbExtValueTitle13))
                Case T_ADDRESS_CONFIGREG.MB_EXT_VALUE6_TITLE14_CR
                    ' Address 439, the highest address read. Any entry for an address above it
                    ' stays 0.
                    configVal(addr - startAddress) = CUShort(Me.uctlExtValue6.ReadValueFromCtrl(Me.uctlExtValue6.tbExtValueTitle14))
            End Select
        Next
        ' Entries whose address matched no Case are still 0. Examples are entry 3 of a read from 0
        ' and any entry above address 439. The array always has numRegisters entries and is new on
        ' each call.
        Return configVal
    End Function

End Class
