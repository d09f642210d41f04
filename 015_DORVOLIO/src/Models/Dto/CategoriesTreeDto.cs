/*
 * Groups category records under one top-level category name, giving a two-level category tree.
 */
using System.Collections.Generic;
using System.ComponentModel.DataAnnotations;

namespace DORVOLIO.Models.Dto;

public class CategoriesTreeDto
{
    public string CategoryName2 { get; set; }
    public List<CategoriesDto> Childs { get; set; }
}
