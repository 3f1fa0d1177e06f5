' The parts' forms share their default instances (My.Forms), so the tests run one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
