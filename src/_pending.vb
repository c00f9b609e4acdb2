' TEMPORARY placeholders so the build compiles while the real parts are written. Must be gone before the final commit.
