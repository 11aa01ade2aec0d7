' The program keeps its connection, settings and open screens in shared state, so its tests run one at a time.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>
