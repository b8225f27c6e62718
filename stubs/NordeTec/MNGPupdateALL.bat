#!/bin/sh
# Stand-in for MNGPupdateALL.bat, the Classic MNGP firmware update script of the program folder.
# The real one flashes the charge controller over USB; this one only says that it ran, and where.
echo "MNGPupdateALL.bat ran in $(pwd -P)" | tee -a update.log
