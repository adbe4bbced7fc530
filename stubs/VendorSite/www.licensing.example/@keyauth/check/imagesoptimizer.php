Invalid purchase code.
