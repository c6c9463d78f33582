' The program keeps its state in shared globals and settings, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
