' The tests share one display and the global gstrUser, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
