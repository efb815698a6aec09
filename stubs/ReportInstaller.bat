#!/bin/sh
# Stand-in for the report runtime's installer, which frmNeches runs on a first install:
# the stand-in report viewer is built into the program, so there is nothing to install.
exit 0
