Partial Module Sub_Steel_Lib_Japan

End Module
