''' <summary>
''' Enumerations give each coded field of an MPEG audio frame header, plus the ID3v1 tag version and
''' encoding kind, a Byte-backed name.
''' </summary>
Public Enum ChannelModeEnum As Byte
    Stereo = 0
    JointStereo = 1
    DualChannel = 2
    SingleChannel = 3
End Enum

Public Enum EmphasisEnum As Byte
    None = 0
    MS5015 = 1
    Reserved = 2
    CCIT = 3
End Enum

Public Enum EncodingEnum As Byte
    CBR = 0
    VBR = 1
End Enum

Public Enum ID3v1TagVersionEnum As Byte
    Version10 = &HA
    Version11 = &HB
End Enum

''' <summary>
''' Layer codes run in reverse, as in the two-bit header field: 1 means Layer III and 3 means Layer
''' I.
''' </summary>
Public Enum LayerEnum As Byte
    Reserved = 0
    LayerIII = 1
    LayerII = 2
    LayerI = 3
End Enum

Public Enum MPEGVersionEnum As Byte
    MPEG25 = 0
    Reserved = 1
    MPEG2 = 2
    MPEG1 = 3
End Enum

''' <summary>
''' A protection bit of 0 means a CRC follows the header.
''' </summary>
Public Enum ProtectionEnum As Byte
    CRC = 0
    None = 1
End Enum
