''' <summary>
''' Every field is a String and stays Nothing until set, so check for Nothing before using any of
''' them, including process_status.
''' </summary>
Public Class PhoneInfo
    ' 1. device_IP (this is the cisco phone IP address)
    ' 2. neighbor_IP
    ' 3. neighbor_DeviceID
    ' 4. neighbor_Port (this is the cisco switch port)
    ' 5. - Hardware_Revision
    ' - Serial_Number
    ' - Model_Number
    ' - Version
    ' - MAC_Address
    Public device_IP As String    ' 1
    Public neighbor_IP As String    ' 2
    Public neighbor_DeviceID As String    ' 3 does not contain MAC of neighbor. Only IP, Device and Port.
    Public neighbor_Port As String    ' 4
    Public neighbor_Port_Info As String    ' 5
    Public Hardware_Revision As String
    Public Serial_Number As String
    Public Model_Number As String
    Public Version As String    ' "36"
    Public MAC_Address As String  ' "003094C21B5F" is what CDP is looking for. 
    Public process_status As String
End Class
