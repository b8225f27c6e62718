#!/bin/sh
# Stand-in for classic250KSupALL.bat, the Classic 250KS firmware update script of the program folder.
# The real one flashes the charge controller over USB; this one only says that it ran, and where.
echo "classic250KSupALL.bat ran in $(pwd -P)" | tee -a update.log
