#!/bin/sh
# Stand-in for SmilesTrance.cmd, the SMILES script that Common.SmilesTrance runs:
# $1 is the work folder, $2 a copy of the mol file; the script overwrites $2 with
# one CSV row "<file name>,<SMILES>" made by Open Babel.
smiles=$(obabel -imol "$2" -osmi -xn) || exit 1
printf '%s,%s\n' "$(basename "$2")" "$smiles" > "$2"
