' Add any custom attributes after this line.
