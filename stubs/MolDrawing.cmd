#!/bin/sh
# Stand-in for MolDrawing.cmd, the drawing script that Common.MolDrawing runs:
# draws the structure of the mol file $1 as the PNG file $2 with Open Babel.
exec obabel -imol "$1" -O "$2" -xp 300
