' Tests run one at a time: the forms under test share one UI thread and the programs' globals.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
