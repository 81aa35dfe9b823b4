' The tests share the program's globals (g_RunPM, g_LogFile) and the meter stand-in.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
