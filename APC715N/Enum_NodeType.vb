''' <summary>Kinds of node in the PLC logic tree.</summary>
Public Enum Enum_NodeType
    Leaf
End Enum
