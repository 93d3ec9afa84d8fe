''' <summary>
''' Holds the data of one call record as plain auto-properties, with no logic or validation. Most
''' values are strings, including ring_time, consumed_time, session_termination_date, partition_date
''' and total_cost, so any date, duration or amount arithmetic needs the caller to parse them first.
''' Only client_vpn_ident, instance_number and subpartition_key are Integer, tid is Long and
''' recorded_call is Boolean, and these read as zero or False when never set. user_id is a nullable
''' Integer, so an absent value stays Nothing rather than becoming zero.
''' </summary>
Public Class Chamada
    Public Property username As String
    Public Property origin As String
    Public Property ring_time As String
    Public Property client_vpn_ident As Integer
    Public Property info9 As String
    Public Property callid As String
    Public Property c_mcc As String
    Public Property recorded_call As Boolean
    Public Property session_answered As String
    Public Property reason_sip As String
    Public Property rec_call_removed As String
    Public Property reason_isdn As String
    Public Property notanswered_reason As String
    Public Property final_destination As String
    Public Property client_id As String
    Public Property cld_rcvd As String
    Public Property info1 As String
    Public Property timezone As String
    Public Property partition_date As String
    Public Property location_type As String
    Public Property info7 As String
    Public Property instance_number As Integer
    Public Property terminal_type As String
    Public Property terminal_uri As String
    Public Property user_id As Integer?
    Public Property diversion_addresses As String
    Public Property basic_service As String
    Public Property total_cost As String
    Public Property call_transaction As String
    Public Property true_partition_date As String
    Public Property destination As String
    Public Property subpartition_key As Integer
    Public Property record_file_name As String
    Public Property call_kind As String
    Public Property info40 As String
    Public Property sdr_details As String
    Public Property tid As Long
    Public Property redirecting_reason As String
    Public Property consumed_time As String
    Public Property type As String
    Public Property record_file_available As String
    Public Property session_termination_date As String
End Class
