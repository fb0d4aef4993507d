' The tests share the program's static state (NorleNix.Common, Define): run them one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
