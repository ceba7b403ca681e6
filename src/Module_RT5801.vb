''' <summary>
''' Holds module-wide state for one device: a default ID byte, the current device ID and address, a
''' table of register names, and register address lists with the suffixes A, B, C_E and D, grouped
''' as monitor, main, mask, other and hidden.
''' </summary>
Module Module_RT5801
    ''' <summary>
    ''' Starts as False because it has no initializer.
    ''' </summary>
    Public enter_hidden_mode As Boolean
    Public RT5801_ID As Byte = &H18
    Public Device_ID As Byte
    Public addr As Byte

    Public max_addr As Byte = &HB1
    Public product_addr As Byte = &H1
    Public revision_addr As Byte = &H2
    ''' <summary>
    ''' max_addr is set first because module fields initialize in textual order, so the upper bound
    ''' is &amp;HB1 (177), giving 178 slots that cover addresses 0 through max_addr inclusive.
    ''' </summary>
    Public register_name(max_addr) As String


    Public Monitor_addr_A() As Byte = {&H13, &H14, &H15, &H16}
    Public Monitor_addr_B() As Byte = {&H13, &H14, &H15, &H16, &H17}
    Public Monitor_addr_C_E() As Byte = {&H13, &H14, &H15}
    Public Monitor_addr_D() As Byte = {&H13, &H14}

    Public Main_addr_A() As Byte = {&H3E, &H42, &H48, &H49, &H4A, &H4B, &H52, &H55, &H54, &H5B, &H5F, &H62, &H63, &H64, &H65, &H6C, &H6E, &H6F, &H75, &H79, &H7C, &H7D, &H7E, &H7F, &H86, &H88, &H89, &H56, &H57, &H70, &H71, &H8A, &H8B}
    Public Main_addr_B() As Byte = {&H3E, &H42, &H48, &H49, &H4A, &H4B, &H52, &H55, &H54, &H5B, &H5F, &H62, &H63, &H64, &H65, &H6C, &H6E, &H6F, &H75, &H79, &H7C, &H7D, &H7E, &H7F, &H86, &H88, &H89, &H8F, &H93, &H96, &H97, &H98, &H99, &HA0, &HA2, &HA3, &H56, &H57, &H70, &H71, &H8A, &H8B, &HA4, &HA5}
    Public Main_addr_C_E() As Byte = {&H3E, &H42, &H48, &H49, &H4A, &H4B, &H52, &H55, &H54, &H5B, &H5F, &H62, &H63, &H64, &H65, &H6C, &H6E, &H6F, &H56, &H57, &H70, &H71}
    Public Main_addr_D() As Byte = {&H3E, &H42, &H48, &H49, &H4A, &H4B, &H52, &H55, &H54, &H56, &H57}


    Public mask_addr_A() As Byte = {&H32, &H33, &H34, &H35, &H37, &H38, &H39, &H30}
    Public mask_addr_B() As Byte = {&H32, &H33, &H34, &H35, &H36, &H37, &H38, &H39, &H3A, &H30}
    Public mask_addr_C_E() As Byte = {&H32, &H33, &H34, &H37, &H38, &H30}
    Public mask_addr_D() As Byte = {&H32, &H33, &H37, &H30}

    ''' <summary>
    ''' &amp;HB1 equals max_addr, the last valid index of register_name.
    ''' </summary>
    Public other_addr() As Byte = {&HF, &H23, &H25, &HB1}

    ''' <summary>
    ''' All four hidden lists hold the same two addresses, and &amp;H23 also appears in other_addr.
    ''' </summary>
    Public hidden_A_addr() As Byte = {&H23, &HAA}
    Public hidden_B_addr() As Byte = {&H23, &HAA}
    Public hidden_C_E_addr() As Byte = {&H23, &HAA}
    Public hidden_D_addr() As Byte = {&H23, &HAA}

End Module
