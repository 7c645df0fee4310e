/*
 * Reconciles subsidized students' stored enrollments with registrations from the registration
 * service, one work item (a term and its blocks) at a time. For each item the handler loads the
 * term's students, fetches their current registrations, keeps those in the item's term and blocks,
 * and adds or drops CRFs per student. Students with no matching registration get a second pass
 * that drops their enrolled rows when the item allows drops. The shared context is saved after
 * each pass.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Threading;
using System.Threading.Tasks;
using AutoMapper;
using Pelvenor.CourseMaterialsPortal.Business.Entities;
using Pelvenor.CourseMaterialsPortal.Business.Model;
using Pelvenor.CourseMaterialsPortal.Business.RegistrationService;
using CSharpFunctionalExtensions;
using MediatR;
using Microsoft.EntityFrameworkCore;
using Enrollment = Pelvenor.CourseMaterialsPortal.Business.Entities.Enrollment;

namespace Pelvenor.CourseMaterialsPortal.Business.Interactors.SyncEnrollments
{
	/// <summary>
	/// MediatR request carrying the work items, processed in order by the nested handler.
	/// </summary>
	public class SyncEnrollmentsRequest : IRequest<Result<SyncEnrollmentsResponse>>
	{
		public List<WorkItem> WorkItems { get; set; }

		public SyncEnrollmentsRequest(List<WorkItem> workItems)
		{
			WorkItems = workItems;
		}

		public class SyncEnrollmentHandler : IRequestHandler<SyncEnrollmentsRequest, Result<SyncEnrollmentsResponse>>
		{
			private readonly CourseMaterialsPortal.Business.RegistrationService.RegistrationServiceClient _registrationService;
			private readonly Entities.CourseMaterialsContext _model;
			private readonly IMapper _mapper;
			
			public SyncEnrollmentHandler(
				CourseMaterialsPortal.Business.RegistrationService.RegistrationServiceClient registrationService,
				Entities.CourseMaterialsContext model,
				IMapper mapper
			)
			{
				_registrationService = registrationService;
				_model = model;
				_mapper = mapper;
			}
			
			/// <summary>
			/// Each work item runs as its own Result chain whose outcome is never inspected. A
			/// failure such as an empty term or a service error ends only that item's chain, and
			/// the method still returns success.
			/// </summary>
			public async Task<Result<SyncEnrollmentsResponse>> Handle(SyncEnrollmentsRequest request, CancellationToken cancellationToken)
			{
				foreach (var workItem in request.WorkItems)
				{
					List<SubsidizedStudent> studentList = null;
					List<EnrollmentModel> enrollmentList = null;

					await Result
						.Try(() => _model.SubsidizedStudents
							.Include(t => t.Enrollments)
							.Where(x => x.Term == workItem.Term)
							.ToList(),
							ex => ex.Message
						)
						.Ensure(
							r => r.Any(),
							"Nothing to process"
						)
						.Tap(r => studentList = r)
						.Bind(r => GetEnrollmentsForStudents(r))
						.Tap(r => enrollmentList = r)
						.Map(r => r.Where(x => x.Term == workItem.Term && workItem.Blocks.Contains(x.Block)).ToList())
						.Map(r => r.GroupBy(x => x.Inumber, 
							(k, v) => new { Inumber = k, Items = v}))
						.Map(r => studentList.Join(r, 
							student => student.Inumber,
							list => list.Inumber,
							(student, list) => new { Student = student, Items = list.Items })
							)
						.Tap(r => { 
							foreach (var list in r)
							{
								// The inner join on Inumber means only students with at least one
								// matching registration reach this call; its returned Result is
								// not checked.
								SyncStudentEnrollments(list.Student, list.Items, workItem);
							}

							// Persists this item's adds and drops before the second pass picks out
							// students left out of the join.
							_model.SaveChanges();
						})
						.Map(r => r.Select(x => x.Student.Inumber).ToList())
						.Map(r => studentList.Where(x => !r.Contains(x.Inumber) && x.Enrollments
							.Any(y => workItem.Blocks.Contains(y.Block) && y.Crf.StartsWith(workItem.Term))).ToList()) // Get students that have been removed that have enrollments (won't be in r, but will have enrollments)
						.Tap(r =>
						{
							// These students had no registrations in the item's term and blocks,
							// so each of their enrolled rows in those blocks is marked dropped.
							if (workItem.AllowDrops && r.Any())
							{
								r.ForEach(student =>
									student.Enrollments
										.Where(x => x.Status == (int) EnrollmentModel.EEnrollmentStatus.Enrolled &&
										            workItem.Blocks.Contains(x.Block) && 
										            x.Crf.StartsWith(workItem.Term))
										.ToList()
										.ForEach(DropEnrollment)
								);

								_model.SaveChanges();
							}
						});

				}
				
				return Result.Success(new SyncEnrollmentsResponse());
			}

			private void DropEnrollment(Enrollment enrollment)
			{
				enrollment.DateDropped = DateTime.Now;
				enrollment.Status = (int) EnrollmentModel.EEnrollmentStatus.Dropped;
			}

			/// <summary>
			/// Works by set difference on CRF strings. Existing CRFs are still-enrolled, undropped
			/// rows in the item's term and blocks. Incoming CRFs are Term.Department.Course.Section
			/// with the section left-padded to two characters: T1, ENG, 101, 3 gives T1.ENG.101.03.
			/// Existing minus incoming is dropped; incoming minus existing is added. Exceptions
			/// become a failed Result.
			/// </summary>
			private Result SyncStudentEnrollments(SubsidizedStudent student, IEnumerable<EnrollmentModel> enrollments, WorkItem workItem)
			{
				try
				{
					// Filter existing to only include what we are working with.
					var existingCrfs = student.Enrollments
						.Where(x => x.Status == (int) EnrollmentModel.EEnrollmentStatus.Enrolled &&
						            x.DateDropped == null &&
						            x.Crf.StartsWith(workItem.Term) && workItem.Blocks.Contains(x.Block))
						.Select(x => x.Crf).ToList();

					var filteredEnrollments = enrollments.Where(x => x.Term == workItem.Term);

					var incomingCrfs = filteredEnrollments.Select(x => $"{workItem.Term}.{x.Department}.{x.Course}.{x.Section.PadLeft(2, '0')}").ToList();

					var toBeRemoved = existingCrfs.Except(incomingCrfs).ToList();
					var toBeAdded = incomingCrfs.Except(existingCrfs).ToList();

					// Every enrollment whose CRF is in the removal set is marked dropped,
					// including rows already dropped.
					if (workItem.AllowDrops && toBeRemoved != null && toBeRemoved.Any())
					{
						// Set statuses to dropped and date new
						foreach (var enrollment in student.Enrollments.Where(x => toBeRemoved.Contains(x.Crf)))
						{
							enrollment.Status = (int) EnrollmentModel.EEnrollmentStatus.Dropped;
							enrollment.DateDropped = DateTime.Now;
						}
					}

					if (toBeAdded != null && toBeAdded.Any())
					{
						var toBeAddedEnrollments = enrollments.Where(x => toBeAdded.Contains(
							$"{x.Term}.{x.Department}.{x.Course}.{x.Section.PadLeft(2, '0')}")).ToList();

						if (toBeAddedEnrollments.Any())
						{
							foreach (var enrollmentModel in toBeAddedEnrollments)
							{
								// New rows get the mapped course data, the student's id and bill
								// type, an empty PosVstId and the current time. Adding them to the
								// tracked collection lets the caller's SaveChanges insert them.
								var enrollment = _mapper.Map<Enrollment>(enrollmentModel);
								enrollment.StudentId = student.SubsidizedStudentId;
								enrollment.DateEnrolled = DateTime.Now;
								enrollment.PosVstId = "";
								enrollment.BillType = student.BillType;
								student.Enrollments.Add(enrollment);
							}
						}
					}
				}
				catch (Exception e)
				{
					return Result.Failure(e.Message);
				}

				return Result.Success();
			}
			
			/// <summary>
			/// Makes one service call for all distinct Inumbers and turns any exception into a
			/// failure message. It keeps registrations with neither a drop date nor a waitlist
			/// date, then discards models without a section, because CRF building calls PadLeft on
			/// Section.
			/// </summary>
			private Task<Result<List<EnrollmentModel>>> GetEnrollmentsForStudents(List<SubsidizedStudent> students)
			{
				var studentList = students.Select(x => x.Inumber).Distinct().ToList();
				return Result.Try(async () => await _registrationService.GetFilteredPersonRegistrationsAsync(new PersonRegistrationFilter {INumbers = studentList, IncludeIfClassStatusIsEnrolled = true}),
						ex => $"Failed to receive from SOA: {ex.Message}")
					.Map(r => r.Where(x => x.DropDate == null && x.WaitlistDate == null).ToList())
					.Map(r => _mapper.Map<List<EnrollmentModel>>(r))
					.Map(r => r.Where(x => x.Section != null).ToList());
			}
		}
	}
}
