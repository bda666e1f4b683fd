' The program keeps its state in module fields and one data file, so tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
