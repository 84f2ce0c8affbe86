Imports System.Xml

Partial Public Class MainWindow
    Inherits System.Windows.Forms.Form

    'corresponds with the items contained in xml file

    ''' <summary>
    ''' Raster operation code passed to BitBlt so that source pixels are copied straight into the
    ''' bitmap.
    ''' </summary>
    Private Const SRCCOPY As Integer = &HCC0020

    ''' <summary>
    ''' Writes one procedure's parameters into row RowCnt. Each tool cycle gets its own following
    ''' row, and RowCnt is advanced once per cycle. Every Parameter element must have at least two
    ''' children: the first attribute of child 0 is the value and the first attribute of child 1 is
    ''' the numeric id. A missing child or a non-numeric id throws.
    ''' </summary>
    Private Function GetParameter(ByVal gNodeList As XmlNodeList, Optional ByVal ProcedureName As String = "") As Integer
        'gNodeList
        'Toolspath
        ' +- Procedure name="xxx"      ProcdureList
        ' +- Parameter Caption="여유량" ; ProcdureTitle
        ' +- Paramter     ; ProcdureDataList
        ' +- TOOLSLIST              ; ToolsList, 
        '   +-Tool          ToolsList
        '     + TOOLDATA Caption="ABC" id="1234"        ' ToolHolderDataList
        '     + Parameter name="ABC" id="1234"        ' ToolDataList

        ' +- CyclesList
        '   +- CycleData   CutDataList

        Dim i As Integer
        ' Set when column i should take the current value, and cleared after each write. Its state
        ' therefore never carries over to the next column or parameter.
        Dim IsVal As Boolean

        Dim j As Integer
        Dim k As Integer
        Dim cycleNo As Integer
        Dim toolParamNo As Integer
        Dim cycleParamNo As Integer

        Dim wNodeList As XmlNodeList
        Dim tNodeList As XmlNodeList
        Dim cNodeList As XmlNodeList
        Dim dNodeList As XmlNodeList


        ' Columns marked 99999 and 99998 take the procedure name and the tool path name instead of
        ' a parameter. For a tool path level Parameter the procedure name is empty. The procedure
        ' that follows on the same row then writes its real name over it.
        For i = 0 To ValID.Length - 1
            If ValID(i) = 99999 Then
                DG.Rows(RowCnt).Cells(i).Value = ProcedureName
            End If
            If ValID(i) = 99998 Then
                DG.Rows(RowCnt).Cells(i).Value = ToolPathName
            End If
        Next

        ' Only Parameter and ToolsList children are read. Other element names are skipped.
        For j = 0 To gNodeList.Count - 1
            Select Case UCase(gNodeList(j).Name)
                Case "PARAMETER"
                    wNodeList = gNodeList(j).ChildNodes
                    For i = 0 To ValID.Length - 1
                        ' Ids in the same Case share one column. A parameter with any id in a
                        ' group fills the first column whose ValID is any id in that group. For
                        ' example, a value with id 20126 goes into a column declared as 11. Moving
                        ' an id between groups changes which column it lands in.
                        Select Case CInt(wNodeList(1).Attributes(0).Value)
                            Case 11, 20126
                                'Caption ="회전수" name="spindleSpeed" id="11"'
                                'Caption ="가공속도" name="feedrate" id="20126"
                                If (ValID(i) = 11 Or ValID(i) = 20126) Then
                                    IsVal = True
                                End If
                                Exit Select

                            Case 12, 20115, 20312
                                ' Caption ="Min.회전수" name="minSpindleSpeed" id="12" Value="1200"'
                                ' Caption ="Max.회전수" name="maxSpindleSpeed" id="20115" 
                                ' Caption ="최대작업회전수" name="maxSSClamp" id="20312" 
                                If (ValID(i) = 12 Or ValID(i) = 20115 Or ValID(i) = 20312) Then
                                    IsVal = True
                                End If
                                Exit Select

                            Case 13, 3409, 3410, 20155, 20183, 20328
                                ' Caption ="Amount (+)" name="toolOffsetXP" id="13" 
                                ' Caption ="리드각(+)" name="toolOffsetXP" id="3409" 
                                ' Caption ="여유각(+)" name="toolOffsetXP" id="3410" 
                                'Caption ="외경여유량(+)" name="toolOffsetXP" id="20155" Dim="2"'                                
                                'Caption ="외경여유량(+)" name="outTO1 " id="20183" Dim="2"'                                
                                'Caption ="리길이감소" name="leadLength" id="20328" Dim="2"'

                                If (ValID(i) = 13 Or ValID(i) = 3409 Or ValID(i) = 3410 Or ValID(i) = 20155 Or ValID(i) = 20183 Or ValID(i) = 20328) Then
                                    IsVal = True
                                End If
                                Exit Select

                            Case 15, 234, 295, 296
                                ' Caption ="최대전류값" name="maxCurrent" id="15"'                        
                                ' Caption ="Spindle Max.current" name="sMaxCurrent" id="234"'
                                ' Caption ="Center Table Max.current" name="maxCurrent" id="295"'
                                ' Caption ="Center pusher Max.current" name="maxCurrent" id="296"'
                                If (ValID(i) = 15 Or ValID(i) = 234 Or ValID(i) = 295 Or ValID(i) = 296) Then
                                    IsVal = True
                                End If
                                Exit Select

                            Case 20, 20405
                                ' Caption ="삽입가공보정값" name="insertToffsetX" id="20" Dim="2"'
                                ' Caption ="삽입가공Y보정값" name="insertToffsetY" id="20405" Dim="2"'                        
                                If (ValID(i) = 20 Or ValID(i) = 20405) Then
                                    IsVal = True
                                End If
                                Exit Select

                            Case 24, 333
                                ' Caption ="Up Lift" name="upLiftHeight" id="24"'
                                ' Caption ="상승높이" name="upLiftHeight" id="333"'
                                If (ValID(i) = 24 Or ValID(i) = 333) Then
                                    IsVal = True
                                End If
                                Exit Select

                            Case 26, 3408, 3411, 20154, 20182, 20272, 20329
                                'Caption ="Amount (-)" name="toolOffsetXN" id="26" Dim="2"'
                                'Caption ="리드각(-)" name="toolOffsetXN" id="3408"'                        
                                'Caption ="여유각(-)" name="toolOffsetXN" id="3411"'                        
                                'Caption ="외경여유량(-)" name="toolOffsetXN" id="20154" Dim="2",Incn'
                                'Caption ="외경여유량(-)" name="outTO2" id="20182" Dim="2"'
                                ' Caption ="연삭여유량" name="grindAllow" id="20272" 
                                ' Caption ="피니싱 Amount(-)" name="finishXN" id="20329" Dim="2"'

                                If (ValID(i) = 26 Or ValID(i) = 3408 Or ValID(i) = 3411 Or ValID(i) = 20154 Or ValID(i) = 20182 Or ValID(i) = 20272 Or ValID(i) = 20329) Then
                                    IsVal = True
                                End If
                                Exit Select

                            Case 27, 20134
                                'Caption ="Entering Amount" name="enteringAmount" id="27" Dim="2"
                                'Caption ="진입량" name="enteringAmount" id="20134" Dim="2" 
                                If (ValID(i) = 27 Or ValID(i) = 20134) Then
                                    IsVal = True
                                End If
                                Exit Select

                            Case 35, 20073, 20076, 20320
                                'Caption ="Sweep Amount" name="sweepCycleXd" id="35"                      
                                'Caption ="탭 Swing Amount(-)" name="tabSwingN" id="20073"
                                'Caption ="탭 Swing Amount(+)" name="tabSwingP" id="20076"
                                ' Caption ="칩브레이커 Amount(+)" name="maxSS" id="20320"

                                If (ValID(i) = 35 Or ValID(i) = 20073 Or ValID(i) = 20076 Or ValID(i) = 20320) Then
                                    IsVal = True
                                End If
                                Exit Select

                            Case 40, 344
                                'Caption ="피니싱 가공 Amount" name="finishXd" id="40"
                                ' Caption ="Center pusher move" name="movepusher" id="344"
                                If (ValID(i) = 40 Or ValID(i) = 344) Then
                                    IsVal = True
                                End If
                                Exit Select

                            Case 43, 20086
                                'Caption ="계단 가공 Amount" name="stepAmount" id="43"
                                ' Caption ="계단 Amount" name="upCutAmountX" id="20086"
                                If (ValID(i) = 43 Or ValID(i) = 20086) Then
                                    IsVal = True
                                End If
                                Exit Select

                            Case 50, 280, 346, 20105, 20109, 20317
                                'Caption ="Feed 회전수 보정" name="feedBoostP" id="50" Dim="1,Const" Value="0"'
                                ' Caption ="The Oil Amount" name="Namount" id="280"'
                                'Caption ="Pallet Down pluse" name="downCount" id="346"'
                                'Caption ="스페이서 Down Amount" name="spacer" id="20105" 
                                ' Caption ="LoadBank Force(+)" name="LBForceP" id="20109"'
                                ' Caption ="인덱스 가공Amount" name="indexAmount" id="20317" 
                                If (ValID(i) = 50 Or ValID(i) = 280 Or ValID(i) = 346 Or ValID(i) = 20105 Or ValID(i) = 20109 Or ValID(i) = 20317) Then
                                    IsVal = True
                                End If
                                Exit Select

                            Case 68, 340
                                'Caption ="칩 Breaking(Y)" name="pitchedDrillP" id="68"'
                                ' Caption ="칩브레이킹" name="chipBreak" id="340" 
                                If (ValID(i) = 68 Or ValID(i) = 340) Then
                                    IsVal = True
                                End If
                                Exit Select


                            Case 200, 371, 20187
                                ' Caption ="2nd Rough (-)" name="secondXN" id="200" Dim="2"'
                                ' Caption ="2nd Rough 좌표" name="secondX" id="371" Dim="2"                       
                                ' Caption ="2rough amount (+)" name="rough2Amount" id="20187"
                                If (ValID(i) = 200 Or ValID(i) = 371 Or ValID(i) = 20187) Then
                                    IsVal = True
                                End If
                                Exit Select

                            Case 224, 332
                                ' Caption ="최소전류값" name="spindleMin.current" id="224"'
                                ' Caption ="스핀들 Min.CT.current" name="sMinCurrent" id="332"'                      
                                If (ValID(i) = 224 Or ValID(i) = 332) Then
                                    IsVal = True
                                End If
                                Exit Select

                            Case 225, 342
                                ' Caption ="Min.전류값" name="spindleMin.current" id="225"'
                                'Caption ="센터 Pusher Min.current" name="sMinCurrent" id="342"'                        
                                If (ValID(i) = 225 Or ValID(i) = 342) Then
                                    IsVal = True
                                End If
                                Exit Select

                            Case 256, 339
                                'Caption ="노즐 지연시간" name="nozzleTime" id="256"'
                                ' Caption ="Latch Delay Time" name="nozzleTime" id="339"'                        
                                If (ValID(i) = 256 Or ValID(i) = 339) Then
                                    IsVal = True
                                End If
                                Exit Select


                            Case 260, 261
                                ' Caption ="우측 Offset Plus방향 이동못함" name="rOffsetXP" id="260"'
                                ' Caption ="우측 Offset Minus방향 이동못함" name="rOffsetXN" id="261"'
                                If (ValID(i) = 260 Or ValID(i) = 261) Then
                                    IsVal = True
                                End If
                                Exit Select

                            Case 274, 318
                                'Caption ="Auto 중앙 이송량(상단)" name="autoArtu" id="274"'
                                ' Caption ="오실레이션" name="ww" id="318"'                            
                                If (ValID(i) = 274 Or ValID(i) = 318) Then
                                    IsVal = True
                                End If
                                Exit Select

                            Case 297, 500
                                ' Caption ="TCU Current Upper Limmitation" name="pusherMaxCurrent" id="297"'
                                ' Caption ="Low Current" name="lowCurrent" id="500" 
                                If (ValID(i) = 297 Or ValID(i) = 500) Then
                                    IsVal = True
                                End If
                                Exit Select


                            Case 319, 20186
                                ' Caption ="드웰 Retract Time" name="dwellRetractTime" id="319" Dim="2"'
                                ' Caption ="dwell time" name="dwellTime" id="20186" Dim="2" 
                                If (ValID(i) = 319 Or ValID(i) = 20186) Then
                                    IsVal = True
                                End If
                                Exit Select


                            Case 327, 20536
                                ' Caption ="무부하 Time" name="coolant" id="327"'
                                ' Caption ="Air blow time" name="airBlowTime" id="20536" 
                                If (ValID(i) = 327 Or ValID(i) = 20536) Then
                                    IsVal = True
                                End If
                                Exit Select


                            Case 345, 20535
                                ' Caption ="MID Up 가공" name="midUpCutDepth" id="345"'
                                ' Caption ="Latch Time" name="useDwell" id="20535" 
                                If (ValID(i) = 345 Or ValID(i) = 20535) Then
                                    IsVal = True
                                End If
                                Exit Select


                            Case 368, 20114
                                ' Caption ="Init.가속도" name="initAccel" id="368"'
                                ' Caption ="가속" name="accel" id="20114"
                                If (ValID(i) = 368 Or ValID(i) = 20114) Then
                                    IsVal = True
                                End If
                                Exit Select


                            Case 461, 20129
                                ' Caption ="날판피치" name="bladePitch" id="461"'
                                ' Caption ="날판2 피치" name="bladePitch2" id="20129"
                                If (ValID(i) = 461 Or ValID(i) = 20129) Then
                                    IsVal = True
                                End If
                                Exit Select


                            Case 618, 20175
                                ' Caption ="고변위 Time" name="spendTime" id="618"'
                                ' Caption ="고속 Jump Time" name="spendTime" id="20175" 
                                If (ValID(i) = 618 Or ValID(i) = 20175) Then
                                    IsVal = True
                                End If
                                Exit Select


                            Case 3001, 30023
                                ' Caption ="전체 가공시간" name="totalTime" id="3001"'
                                ' Caption ="Transfer Home Wait Time" name="transferHomeWaitTime" id="30023"
                                If (ValID(i) = 3001 Or ValID(i) = 30023) Then
                                    IsVal = True
                                End If
                                Exit Select


                            Case 3021, 20158, 30024
                                ' Caption ="가공시간" name="machiningTime" id="3021"'
                                ' Caption ="Draught Fan ON Time" name="draughtFanOnTime" id="20158"'
                                ' Caption ="Transfer Home 1st Wait Time" name="transferHome1stWaitTime" id="30024" 
                                If (ValID(i) = 3021 Or ValID(i) = 20158 Or ValID(i) = 30024) Then
                                    IsVal = True
                                End If
                                Exit Select


                            Case 3023, 20160, 30026
                                ' Caption ="이동공구시간" name="changingTime" id="3023"'
                                ' Caption ="Short Spindle Clamp ON Time" name="sSpindleClampOnTime" id="20160"'
                                'Caption ="Pusher Forward 1st Wait Time" name="pusherForward1stWaitTime" id="30026"'
                                If (ValID(i) = 3023 Or ValID(i) = 20160 Or ValID(i) = 30026) Then
                                    IsVal = True
                                End If
                                Exit Select


                            Case 3024, 20161, 30027
                                ' Caption ="이동작업시간" name="workWaitingTime" id="3024"'
                                ' Caption ="Short Spindle Clamp OFF Time" name="sSpindleClampOffTime" id="20161" 
                                ' Caption ="Pusher Forward 2nd Wait Time" name="pusherForward2ndWaitTime" id="30027" 
                                If (ValID(i) = 3024 Or ValID(i) = 20161 Or ValID(i) = 30027) Then
                                    IsVal = True
                                End If
                                Exit Select


                            Case 3025, 20162, 30028
                                ' Caption ="프로세싱시간" name="processingTime" id="3025"'
                                ' Caption ="Long Spindle Clamp ON Time" name="lSpindleClampOnTime" id="20162" 
                                ' Caption ="Pusher Forward 3rd Wait Time" name="pusherForward3rdWaitTime" id="30028" 
                                If (ValID(i) = 3025 Or ValID(i) = 20162 Or ValID(i) = 30028) Then
                                    IsVal = True
                                End If
                                Exit Select


                            Case 3026, 20163, 30029
                                ' Caption ="1차가공시간" name="1stcuttingTime" id="3026"'
                                ' Caption ="Long Spindle Clamp OFF Time" name="lSpindleClampOffTime" id="20163" 
                                ' Caption ="Pusher Forward 4th Wait Time" name="pusherForward4thWaitTime" id="30029" 
                                If (ValID(i) = 3026 Or ValID(i) = 20163 Or ValID(i) = 30029) Then
                                    IsVal = True
                                End If
                                Exit Select


                            Case 3031, 20159, 30025
                                ' Caption ="1st가공" name="firstCutTime" id="3031" Dim="2"'
                                ' Caption ="Prev Procedure NO Wait Time" name="prevProcNoWaitTime" id="20159" Dim="2",
                                'Caption ="Pusher Forward Home Wait Time" name="pusherForwardHomeWaitTime" id="30025" Dim="2"'
                                If (ValID(i) = 3031 Or ValID(i) = 20159 Or ValID(i) = 30025) Then
                                    IsVal = True
                                End If
                                Exit Select


                            Case 3038, 20165, 30031
                                'Caption ="Finish Speed" name="finishSpeed" id="3038" Dim="2",
                                ' Caption ="가공후 설비이동속도" name="processRapidSpeed" id="20165" Dim="2"'
                                ' Caption ="Pusher Forward Finish Speed" name="pusherForwardFinishSpeed" id="30031" Dim="2"'
                                If (ValID(i) = 3038 Or ValID(i) = 20165 Or ValID(i) = 30031) Then
                                    IsVal = True
                                End If
                                Exit Select


                            Case 3039, 20166, 30032
                                ' Caption ="Feed 공구시간" name="feedToolChangingTime" id="3039"'
                                ' Caption ="가공후 설비Rapid속도" name="processFeedSpeed" id="20166"'
                                'Caption ="Pusher Forward Rapid Speed" name="pusherForwardRapidSpeed" id="30032"'
                                If (ValID(i) = 3039 Or ValID(i) = 20166 Or ValID(i) = 30032) Then
                                    IsVal = True
                                End If
                                Exit Select


                            Case 3040, 20167, 30033
                                ' Caption ="Feed 작업시간" name="feedWorkingTime" id="3040"'
                                ' Caption ="기타1 NC실행시간" name="other1NcRunTime" id="20167"' Dim="2"'
                                ' Caption ="Pusher Rotation Finish Speed" name="pusherRotationFinishSpeed" id="30033"'
                                If (ValID(i) = 3040 Or ValID(i) = 20167 Or ValID(i) = 30033) Then
                                    IsVal = True
                                End If
                                Exit Select


                            Case 3041, 20168, 30034
                                'Caption ="Feed 프로세싱시간" name="feedProcessingTime" id="3041"'
                                'Caption ="기타2 NC실행시간" name="other2NcRunTime" id="20168"' Dim="2"'
                                'Caption ="Pusher Rotation Rapid Speed" name="pusherRotationRapidSpeed" id="30034" 
                                If (ValID(i) = 3041 Or ValID(i) = 20168 Or ValID(i) = 30034) Then
                                    IsVal = True
                                End If
                                Exit Select


                            Case 3042, 20164
                                'Caption ="Feed 1차가공시간" name="feed1stCuttingTime" id="3042"'
                                ' Caption ="설비이동속도" name="processingSpeed" id="20164" 
                                If (ValID(i) = 3042 Or ValID(i) = 20164) Then
                                    IsVal = True
                                End If
                                Exit Select


                            Case 3052, 30036
                                'Caption ="자동기동시간" name="autoRunTime" id="3052" Dim="2"'
                                'Caption ="Cutter Head Clamp ON Time" name="cutterHeadClampOnTime" id="30036" 
                                If (ValID(i) = 3052 Or ValID(i) = 30036) Then
                                    IsVal = True
                                End If
                                Exit Select


                            Case 3058, 30035
                                ' Caption ="실제자동기동시간" name="autoMachiningTime" id="3058" Dim="2"'
                                ' Caption ="Cutter Head Clamp OFF Time" name="cutterHeadClampOffTime" id="30035" 
                                If (ValID(i) = 3058 Or ValID(i) = 30035) Then
                                    IsVal = True
                                End If
                                Exit Select

                            Case 3201, 20156, 20184, 20424
                                ' Caption ="방전전압" name="voltage" id="3201'
                                ' Caption ="방전전압" name="voltage" id="20156" Dim="2"'
                                'Caption ="방전전압" name="voltage" id="20184" Dim="2"'
                                'Caption ="방전전류" name="ampere" id="20424" Dim="2"'
                                If (ValID(i) = 3201 Or ValID(i) = 20156 Or ValID(i) = 20184 Or ValID(i) = 20424) Then
                                    IsVal = True
                                End If
                                Exit Select


                            Case 3204, 20176
                                'Caption ="전단속도" name="frontSpeed" id="3204"'
                                ' Caption ="전단속도" name="frontSpeed" id="20176" 
                                If (ValID(i) = 3204 Or ValID(i) = 20176) Then
                                    IsVal = True
                                End If
                                Exit Select


                            Case 3207, 20157, 20185
                                ' Caption ="후단속도" name="rearSpeed" id="3207"'
                                ' Caption ="후단속도" name="rearSpeed" id="20157" Dim="2"'
                                'Caption ="후단속도" name="rearSpeed" id="20185" Dim="2"'
                                If (ValID(i) = 3207 Or ValID(i) = 20157 Or ValID(i) = 20185) Then
                                    IsVal = True
                                End If
                                Exit Select


                            Case 20102, 20199
                                ' Caption ="자동중앙" name="autoArtu" id="20102"'
                                ' Caption ="자동중앙" name="autoArtu" id="20199" 
                                If (ValID(i) = 20102 Or ValID(i) = 20199) Then
                                    IsVal = True
                                End If
                                Exit Select


                            Case 20135, 20143
                                ' Caption =" Down Amount" name="downCount" id="20135" Dim="2" 
                                ' Caption =" Down Amount" name="downCount" id="20143"
                                If (ValID(i) = 20135 Or ValID(i) = 20143) Then
                                    IsVal = True
                                End If
                                Exit Select

                            Case 20189, 20539
                                ' Caption ="Rapid 회전수" name="feedAmmount" id="20189" Dim="2"'
                                ' Caption ="ATC Gripper ON Time" name="atcGripperOnTime" id="20539" 
                                If (ValID(i) = 20189 Or ValID(i) = 20539) Then
                                    IsVal = True
                                End If
                                Exit Select

                            Case 20191, 20402
                                ' Caption ="리듀샤 바닥 테스트" name="depth" id="20191"'
                                ' Caption ="NC Setting 1.spagettiDepth" name="spagettiDepth" id="20402"'
                                If (ValID(i) = 20191 Or ValID(i) = 20402) Then
                                    IsVal = True
                                End If
                                Exit Select

                            Case 20328, 20538
                                ' Caption ="리드 Length DEC &INC" name="leadLength" id="20328"
                                ' Caption ="ATC Gripper OFF Time" name="atcGripperOffTime" id="20538"
                                If (ValID(i) = 20328 Or ValID(i) = 20538) Then
                                    IsVal = True
                                End If
                                Exit Select

                            ' Ids outside every group only fill a column with exactly the same id.
                            Case Else
                                If ValID(i) = CInt(wNodeList(1).Attributes(0).Value) Then
                                    IsVal = True
                                End If


                        End Select


                        ' Exit For stops after the first matching column, so a procedure parameter
                        ' is written to one column only, even if ValID lists a group twice.
                        If IsVal Then
                            ' DoubleStr formats by the column's id, not the parameter's id. Time
                            ' formatting is applied only when the column itself is 30019 to 30022.
                            DG.Rows(RowCnt).Cells(i).Value = DoubleStr(wNodeList(0).Attributes(0).Value, ValID(i))
                            IsVal = False
                            Exit For
                        End If
                    Next

                ' Tool and cycle data never go into the procedure row. Each CycleData gets a new
                ' row below it.
                Case "TOOLSLIST"
                    wNodeList = gNodeList(j).ChildNodes
                    ' Each child is treated as a Tool. The row count computed in GetProcValue only
                    ' includes CycleData under Tool elements, so other children that hold cycles
                    ' would write past the rows added.
                    For k = 0 To wNodeList.Count - 1
                        '        ' get TOOLDATA 
                        tNodeList = wNodeList(k).SelectNodes("ToolData/Parameter")
                        ' get CyclesList
                        cNodeList = wNodeList(k).SelectNodes("CyclesList/CycleData")
                        For cycleNo = 0 To cNodeList.Count - 1
                            ' Incremented before writing, so the first cycle goes to the row right
                            ' after the procedure row. A tool without cycles adds no row, and its
                            ' tool data is not shown anywhere.
                            RowCnt += 1
                            ' The tool's own parameters are repeated on every cycle row of that
                            ' tool, followed by that cycle's parameters.
                            dNodeList = cNodeList(cycleNo).SelectNodes("Parameter")
                            '        ' get TOOLDATA 
                            For toolParamNo = 0 To tNodeList.Count - 1
                                ' Unlike procedure parameters, there is no Exit For here. A tool
                                ' parameter fills every column whose id matches it or its group.
                                For i = 0 To ValID.Length - 1
                                    ' Only the time related groups are merged for tool data. Any
                                    ' other tool id needs an exact ValID match.
                                    Select Case CInt(tNodeList(toolParamNo).ChildNodes(1).Attributes(0).Value)
                                        Case 3001, 30023
                                            'Caption ="전체 가공시간" name="totalTime" id="3001"'
                                            'Caption ="Transfer Home Wait Time" name="transferHomeWaitTime" id="30023"
                                            If (ValID(i) = 3001 Or ValID(i) = 30023) Then
                                                IsVal = True
                                            End If
                                            Exit Select


                                        Case 3021, 20158, 30024
                                            'Caption ="가공시간" name="machiningTime" id="3021"'
                                            'Caption ="Draught Fan ON Time" name="draughtFanOnTime" id="20158"'
                                            'Caption ="Transfer Home 1st Wait Time" name="transferHome1stWaitTime" id="30024" 
                                            If (ValID(i) = 3021 Or ValID(i) = 20158 Or ValID(i) = 30024) Then
                                                IsVal = True
                                            End If
                                            Exit Select


                                        Case 3023, 20160, 30026
                                            'Caption ="이동공구시간" name="changingTime" id="3023"'
                                            'Caption ="Short Spindle Clamp ON Time" name="sSpindleClampOnTime" id="20160"'
                                            'Caption ="Pusher Forward 1st Wait Time" name="pusherForward1stWaitTime" id="30026"'
                                            If (ValID(i) = 3023 Or ValID(i) = 20160 Or ValID(i) = 30026) Then
                                                IsVal = True
                                            End If
                                            Exit Select


                                        Case 3024, 20161, 30027
                                            'Caption ="이동작업시간" name="workWaitingTime" id="3024"'
                                            'Caption ="Short Spindle Clamp OFF Time" name="sSpindleClampOffTime" id="20161" 
                                            'Caption ="Pusher Forward 2nd Wait Time" name="pusherForward2ndWaitTime" id="30027" 
                                            If (ValID(i) = 3024 Or ValID(i) = 20161 Or ValID(i) = 30027) Then
                                                IsVal = True
                                            End If
                                            Exit Select


                                        Case 3025, 20162, 30028
                                            'Caption ="프로세싱시간" name="processingTime" id="3025"'
                                            'Caption ="Long Spindle Clamp ON Time" name="lSpindleClampOnTime" id="20162" 
                                            'Caption ="Pusher Forward 3rd Wait Time" name="pusherForward3rdWaitTime" id="30028" 
                                            If (ValID(i) = 3025 Or ValID(i) = 20162 Or ValID(i) = 30028) Then
                                                IsVal = True
                                            End If
                                            Exit Select


                                        Case 3026, 20163, 30029
                                            'Caption ="1차가공시간" name="1stcuttingTime" id="3026"'
                                            'Caption ="Long Spindle Clamp OFF Time" name="lSpindleClampOffTime" id="20163" 
                                            'Caption ="Pusher Forward 4th Wait Time" name="pusherForward4thWaitTime" id="30029" 
                                            If (ValID(i) = 3026 Or ValID(i) = 20163 Or ValID(i) = 30029) Then
                                                IsVal = True
                                            End If
                                            Exit Select


                                        Case 3031, 20159, 30025
                                            'Caption ="1st가공" name="firstCutTime" id="3031" Dim="2"'
                                            'Caption ="Prev Procedure NO Wait Time" name="prevProcNoWaitTime" id="20159" Dim="2",
                                            'Caption ="Pusher Forward Home Wait Time" name="pusherForwardHomeWaitTime" id="30025" Dim="2"'
                                            If (ValID(i) = 3031 Or ValID(i) = 20159 Or ValID(i) = 30025) Then
                                                IsVal = True
                                            End If
                                            Exit Select


                                        Case 3038, 20165, 30031
                                            'Caption ="Finish Speed" name="finishSpeed" id="3038" Dim="2",
                                            'Caption ="가공후 설비이동속도" name="processRapidSpeed" id="20165" Dim="2"'
                                            'Caption ="Pusher Forward Finish Speed" name="pusherForwardFinishSpeed" id="30031" Dim="2"'
                                            If (ValID(i) = 3038 Or ValID(i) = 20165 Or ValID(i) = 30031) Then
                                                IsVal = True
                                            End If
                                            Exit Select


                                        Case 3039, 20166, 30032
                                            'Caption ="Feed 공구시간" name="feedToolChangingTime" id="3039"'
                                            'Caption ="가공후 설비Rapid속도" name="processFeedSpeed" id="20166"'
                                            'Caption ="Pusher Forward Rapid Speed" name="pusherForwardRapidSpeed" id="30032"'
                                            If (ValID(i) = 3039 Or ValID(i) = 20166 Or ValID(i) = 30032) Then
                                                IsVal = True
                                            End If
                                            Exit Select


                                        Case 3040, 20167, 30033
                                            'Caption ="Feed 작업시간" name="feedWorkingTime" id="3040"'
                                            'Caption ="기타1 NC실행시간" name="other1NcRunTime" id="20167"' Dim="2"'
                                            'Caption ="Pusher Rotation Finish Speed" name="pusherRotationFinishSpeed" id="30033"'
                                            If (ValID(i) = 3040 Or ValID(i) = 20167 Or ValID(i) = 30033) Then
                                                IsVal = True
                                            End If
                                            Exit Select


                                        Case 3041, 20168, 30034
                                            'Caption ="Feed 프로세싱시간" name="feedProcessingTime" id="3041"'
                                            'Caption ="기타2 NC실행시간" name="other2NcRunTime" id="20168"' Dim="2"'
                                            'Caption ="Pusher Rotation Rapid Speed" name="pusherRotationRapidSpeed" id="30034" 
                                            If (ValID(i) = 3041 Or ValID(i) = 20168 Or ValID(i) = 30034) Then
                                                IsVal = True
                                            End If
                                            Exit Select


                                        Case 3052, 30036
                                            'Caption ="자동기동시간" name="autoRunTime" id="3052" Dim="2"'
                                            'Caption ="Cutter Head Clamp ON Time" name="cutterHeadClampOnTime" id="30036" 
                                            If (ValID(i) = 3052 Or ValID(i) = 30036) Then
                                                IsVal = True
                                            End If
                                            Exit Select


                                        Case 3058, 30035
                                            'Caption ="실제자동기동시간" name="autoMachiningTime" id="3058" Dim="2"'
                                            'Caption ="Cutter Head Clamp OFF Time" name="cutterHeadClampOffTime" id="30035" 
                                            If (ValID(i) = 3058 Or ValID(i) = 30035) Then
                                                IsVal = True
                                            End If
                                            Exit Select


                                        Case Else
                                            If ValID(i) = CInt(tNodeList(toolParamNo).ChildNodes(1).Attributes(0).Value) Then
                                                IsVal = True
                                            End If

                                    End Select

                                    If IsVal Then
                                        DG.Rows(RowCnt).Cells(i).Value = DoubleStr(tNodeList(toolParamNo).ChildNodes(0).Attributes(0).Value, ValID(i))
                                        IsVal = False
                                    End If

                                Next
                            Next

                            '        ' get CycleData
                            For cycleParamNo = 0 To dNodeList.Count - 1
                                ' get Value
                                For i = 0 To ValID.Length - 1
                                    ' Cycle ids are matched exactly, with no grouping. They are
                                    ' written after the tool data, so a cycle value replaces a
                                    ' tool value in the same column.
                                    If ValID(i) = CInt(dNodeList(cycleParamNo).ChildNodes(1).Attributes(0).Value) Then
                                        DG.Rows(RowCnt).Cells(i).Value = DoubleStr(dNodeList(cycleParamNo).ChildNodes(0).Attributes(0).Value, ValID(i))
                                    End If
                                Next
                            Next
                        Next
                    Next


            End Select
        Next

        ' Always 0. Failures surface as exceptions, not as a return code.
        GetParameter = 0

    End Function
    ''' <summary>
    ''' Sizes the grid and then fills it one row per procedure plus one row per cycle, in document
    ''' order. The row count must equal the number of rows GetParameter writes. Otherwise a row
    ''' index goes out of range or rows are left empty.
    ''' </summary>
    Private Function GetProcValue(ByVal xmlfile As XmlDocument) As Integer
        Dim i As Integer
        Dim j As Integer

        Dim pNodeList As XmlNodeList
        Dim nNodeList As XmlNodeList

        ' Only ToolPath elements directly under the NCCustomReport root are read.
        pNodeList = xmlfile.SelectNodes("/NCCustomReport/ToolPath")
        nNodeList = xmlfile.SelectNodes("/NCCustomReport/ToolPath/Procedure")
        ' Counts procedures across all tool paths. Example: 3 procedures with 5 cycles in total
        ' give 8 rows.
        RowCnt = nNodeList.Count

        nNodeList = xmlfile.SelectNodes("/NCCustomReport/ToolPath/Procedure/ToolsList/Tool/CyclesList/CycleData")
        RowCnt += nNodeList.Count

        ' Adds every row that is filled below. With 0 rows nothing is added.
        If RowCnt > 0 Then DG.Rows.Add(RowCnt)
        ' Reset so that writing starts at the first grid row.
        RowCnt = 0

        For i = 0 To pNodeList.Count - 1
            ' Takes the tool path's first attribute as its name, so the attribute order in the
            ' file matters.
            ToolPathName = pNodeList(i).Attributes(0).Value
            nNodeList = pNodeList(i).ChildNodes
            For j = 0 To nNodeList.Count - 1
                Select Case UCase(nNodeList(j).Name)
                    Case "PARAMETER"
                        ' A list holding only this node routes it through the Parameter branch of
                        ' GetParameter. It is written into the current row, which the next
                        ' procedure then shares, because RowCnt is not advanced here.
                        GetParameter(nNodeList(j).SelectNodes("."))
                        Exit Select

                    Case "PROCEDURE"
                        ' The procedure's first attribute is taken as its name.
                        GetParameter(nNodeList(j).ChildNodes, nNodeList(j).Attributes(0).Value)
                        ' GetParameter has already moved RowCnt past this procedure's cycle rows.
                        ' This step moves it to the next free row.
                        RowCnt += 1
                        Exit Select

                End Select
            Next
        Next

        GetProcValue = 0
    End Function
    ''' <summary>
    ''' Sets the total time label from id 30022 under TotalMachiningTime. If that id is absent, the
    ''' label keeps its previous text.
    ''' </summary>
    Private Function GetNCTime(ByVal xmlfile As XmlDocument) As Integer
        Dim i As Integer
        Dim wNodeList As XmlNodeList
        Dim cNodeList As XmlNodeList

        cNodeList = xmlfile.SelectNodes("/NCCustomReport/TotalMachiningTime/Parameter")
        For i = 0 To cNodeList.Count - 1
            wNodeList = cNodeList(i).ChildNodes
            ' Each parameter needs a numeric id in child 1. A non-numeric id throws even if it is
            ' not 30022.
            Select Case CInt(wNodeList(1).Attributes(0).Value)
                Case 30022
                    ' The value is in seconds. Example: 3725 gives "01:02:05".
                    TotalNCTime.Text = "総計加工時間" & " " & TimeStr(CDbl((wNodeList(0).Attributes(0).Value)))
                    Exit Select

            End Select
        Next
        GetNCTime = 0
    End Function
    ''' <summary>
    ''' Fills the project fields and loads the part picture. Returns -1 only when the picture cannot
    ''' be loaded, and by then the text fields are already set.
    ''' </summary>
    Private Function GetProjectInfo(ByVal xmlfile As XmlDocument) As Integer
        Dim wNodeList As XmlNodeList
        Dim cNodeList As XmlNodeList
        Dim i As Integer

        cNodeList = xmlfile.SelectNodes("/NCCustomReport/Parameter")
        For i = 0 To cNodeList.Count - 1
            wNodeList = cNodeList(i).ChildNodes
            ' Ids not listed here are ignored. 30067, 30068 and 30070 are named only to skip them
            ' on purpose.
            Select Case CInt(wNodeList(1).Attributes(0).Value)
                Case 30000
                    cDir = wNodeList(0).Attributes(0).Value
                    Exit Select

                Case 30001
                    cPicName = wNodeList(0).Attributes(0).Value
                    Exit Select

                Case 30002
                    ProjectInfo11.Text = wNodeList(0).Attributes(0).Value
                    Exit Select

                Case 30003
                    ProjectInfo15.Text = wNodeList(0).Attributes(0).Value
                    Exit Select

                Case 30004
                    ProjectInfo16.Text = wNodeList(0).Attributes(0).Value
                    Exit Select

                Case 30067, 30068
                    Exit Select
                Case 30070
                    Exit Select
            End Select
        Next

        ' Shows the time the report was read, in the current culture's format, not a time taken
        ' from the file.
        ProjectInfo14.Text = Now.ToString

        Try
            ' Image.FromFile keeps the file open for as long as the image is in use. A missing or
            ' unreadable file lands in the Catch, and the box keeps its previous image.
            PictureBox1.Image = Image.FromFile(System.IO.Path.Combine(cDir, cPicName))
        Catch ex As Exception
            Return -1
        End Try

        GetProjectInfo = 0
    End Function

    ''' <summary>
    ''' Splits seconds into hh:mm:ss, dropping fractions with Fix, which truncates toward zero.
    ''' Example: 3725.9 gives hh=1, mm=2, ss=5, shown as "01:02:05". Hours are not wrapped at 24, so
    ''' 360000 seconds gives "100:00:00".
    ''' </summary>
    Private Function TimeStr(ByVal sec As Double) As String
        Dim hh As Integer
        Dim mm As Integer
        Dim ss As Integer

        hh = Fix(sec / 3600)
        mm = Fix((sec - (hh * 3600)) / 60)
        ss = Fix(sec - (hh * 3600) - (mm * 60))

        ' The format "0#" pads to at least two digits but never cuts longer numbers.
        Return Format(hh, "0#") & ":" & Format(mm, "0#") & ":" & Format(ss, "0#")
    End Function
    ''' <summary>
    ''' Turns a raw attribute value into display text for the column id tmpID.
    ''' </summary>
    Private Function DoubleStr(ByVal tmp As String, ByVal tmpID As Integer) As String
        Dim n As Double
        Select Case tmpID
            ' These ids are shown as durations in seconds.
            Case 30019, 30020, 30021, 30022
                ' The string is converted to Double implicitly here, so non-numeric text throws
                ' instead of being shown as is.
                Return TimeStr(tmp)
            Case Else
                ' Numeric text is normalized by Double.TryParse, so "1200.000" shows as "1200".
                ' Both parsing and ToString follow the current culture. Text that does not parse
                ' is shown unchanged.
                If Double.TryParse(tmp, n) Then
                    Return n.ToString
                Else
                    Return tmp
                End If
        End Select

    End Function
    Private Sub ButtonPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrint.Click

        PrintForm(Me)

    End Sub
    ''' <summary>
    ''' Prints the window as it looks on screen, as a single page.
    ''' </summary>
    Private Sub PrintForm(ByVal frm As Form)

        ' Captured before the print dialog opens, so the dialog is not in the image.
        memoryImage = CaptureControl(frm)
        Dim pd As New System.Drawing.Printing.PrintDocument
        ' This handler reads memoryImage, so the capture must be done before Print is called.
        AddHandler pd.PrintPage, AddressOf PrintDocument1_PrintPage
        PrintDialog1.Document = pd
        If (PrintDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK) Then
            ' Print raises PrintPage before returning. That is why the image can be disposed right
            ' after.
            pd.Print()
        End If
        ' Disposed whether the user printed or cancelled. The field still references the disposed
        ' bitmap and must not be used until the next capture.
        memoryImage.Dispose()

    End Sub

    ''' <summary>
    ''' Copies what is currently on screen inside the control's client area, so any window covering
    ''' it is captured too. Title bar and borders are left out. A minimized form has a zero size,
    ''' and the Bitmap constructor then throws.
    ''' </summary>
    Public Function CaptureControl(ByVal ctrl As Control) As Bitmap
        Dim gCtrl As Graphics = ctrl.CreateGraphics()
        ' Created from the control's Graphics so the bitmap takes on the screen resolution.
        Dim mImage As New Bitmap(ctrl.ClientRectangle.Width, ctrl.ClientRectangle.Height, gCtrl)

        Dim gImg As Graphics = Graphics.FromImage(mImage)
        ' While a device context is held, neither Graphics object may be drawn with. Both handles
        ' are released before either object is disposed.
        Dim hdcCtrl As IntPtr = gCtrl.GetHdc()
        Dim hdcImg As IntPtr = gImg.GetHdc()
        BitBlt(hdcImg, 0, 0, mImage.Width, mImage.Height, _
               hdcCtrl, 0, 0, SRCCOPY)

        gCtrl.ReleaseHdc(hdcCtrl)
        gImg.ReleaseHdc(hdcImg)
        gImg.Dispose()
        gCtrl.Dispose()
        Return mImage

    End Function
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' Drawn unscaled at the page origin. Anything beyond the printable area is cut off.
        e.Graphics.DrawImage(memoryImage, 0, 0)
    End Sub

    Private Sub PROVIDER_PToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub



    ''' <summary>
    ''' Makes an info box look like a flat label once focus leaves it.
    ''' </summary>
    Private Sub ProviderInfo1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProviderInfo1.Leave, ProjectInfo11.Leave, ProjectInfo16.Leave, ProjectInfo15.Leave, ProjectInfo14.Leave, ProjectInfo13.Leave, ProjectInfo12.Leave, ProjectInfo2.Leave, ProjectInfo1.Leave, ProjectInfo6.Leave, ProjectInfo5.Leave, ProjectInfo4.Leave, ProjectInfo3.Leave
        Dim tmp As TextBox = CType(sender, TextBox)
        tmp.BackColor = System.Drawing.Color.FromKnownColor(Drawing.KnownColor.Control)
        tmp.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Shows the info box as an editable field while it has focus. The Leave handler undoes this.
    ''' </summary>
    Private Sub ProviderInfo1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProviderInfo1.Enter, ProjectInfo11.Enter, ProjectInfo16.Enter, ProjectInfo15.Enter, ProjectInfo14.Enter, ProjectInfo13.Enter, ProjectInfo12.Enter, ProjectInfo2.Enter, ProjectInfo1.Enter, ProjectInfo6.Enter, ProjectInfo5.Enter, ProjectInfo4.Enter, ProjectInfo3.Enter
        Dim tmp As TextBox = CType(sender, TextBox)
        tmp.BackColor = System.Drawing.Color.FromKnownColor(Drawing.KnownColor.Window)
        tmp.BorderStyle = BorderStyle.FixedSingle
    End Sub

End Class
